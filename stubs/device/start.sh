#!/bin/bash
# Starts the program connected to the device stand-in (a stand-in of the controller, not a device).
# Builds the pty shim and the stand-in, makes a socat pseudo-terminal pair, links COM0 in the
# program's working directory to one end, serves the other end with the stand-in, then runs the
# start command (./start.sh) with the given arguments. Pick the listed port (e.g. /dev/ttyS0,
# opened as COM0) and Conectar.
# State and logs: stubs/device/run/ (profile.ini = the device, edit it while it runs;
# script.txt = last configuration written; standin.log). The stand-in also listens on
# 127.0.0.1:${STANDIN_TCP:-47011} for the Bluetooth stand-in ("Buscar disp. Bluetooth" lists it).
set -e
root=$(cd "$(dirname "$0")/../.." && pwd)
here=$root/stubs/device
run=$here/run
out=$root/UniversalConfigTool/src/bin/Debug/net48
mkdir -p "$run"
gcc -shared -fPIC -O2 -o "$run/libptyfix.so" "$here/ptyfix.c" -ldl
dotnet build "$here/DeviceStandIn.vbproj" -o "$run/standin" -nologo -v q
[ -f "$run/profile.ini" ] || cp "${STANDIN_PROFILE:-$here/profile.ini}" "$run/profile.ini"

# The program lists /dev/ttyS*, ttyUSB*, ttyACM* and opens "COM" & n relative to its working directory.
mkdir -p "$out"
rm -f "$out/COM0" "$run/device.tty"
socat pty,raw,echo=0,link="$out/COM0" pty,raw,echo=0,link="$run/device.tty" 2>"$run/socat.log" &
socat_pid=$!
mono "$run/standin/DeviceStandIn.exe" --profile "$run/profile.ini" --script "$run/script.txt" \
    --line "$run/device.tty" --tcp "${STANDIN_TCP:-47011}" >"$run/standin.log" 2>&1 &
standin_pid=$!
trap 'kill $standin_pid $socat_pid 2>/dev/null' EXIT
for i in $(seq 50); do [ -e "$out/COM0" ] && grep -q ready "$run/standin.log" && break; sleep 0.2; done
if ! ls /dev/ttyS* /dev/ttyUSB* /dev/ttyACM* >/dev/null 2>&1 && [ -w /dev ]; then
    ln -sf "$(readlink "$out/COM0")" /dev/ttyUSB0
fi

# the Bluetooth stand-in (stubs/wclBluetooth) pipes its UART to the stand-in's TCP line
export LD_PRELOAD="$run/libptyfix.so" WCL_STANDIN_BLE=127.0.0.1:${STANDIN_TCP:-47011}
"$root/start.sh" "$@"
