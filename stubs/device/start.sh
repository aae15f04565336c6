#!/bin/bash
# Starts the program connected to the device stand-in (a stand-in of the controller, not a device).
# Builds the pty shim, the stand-in and the program, makes a socat pseudo-terminal pair, links
# COM0 in the program's working directory to one end, serves the other end with the stand-in and
# starts the program. Pick the listed port (e.g. /dev/ttyS0, opened as COM0) and Conectar.
# State and logs: stubs/device/run/ (profile.ini = the device, edit it while it runs;
# script.txt = last configuration written; standin.log). STANDIN_TCP=port for the BLE stand-in.
set -e
root=$(cd "$(dirname "$0")/../.." && pwd)
here=$root/stubs/device
run=$here/run
out=$root/001_UniversalConfigTool/src/bin/Debug/net48
mkdir -p "$run"
gcc -shared -fPIC -O2 -o "$run/libptyfix.so" "$here/ptyfix.c" -ldl
dotnet build "$here/DeviceStandIn.vbproj" -o "$run/standin" -nologo -v q
[ -n "$NO_APP_BUILD" ] || dotnet build "$root/001_UniversalConfigTool/src/App.vbproj" -nologo -v q
# as the plain start command: the user32/gdi32 stand-in next to the exe
[ ! -f "$root/stubs/win32/win32.c" ] || gcc -shared -fPIC -O2 -o "$out/libwin32.so" "$root/stubs/win32/win32.c"
[ -f "$run/profile.ini" ] || cp "$here/profile.ini" "$run/profile.ini"

# The program lists /dev/ttyS*, ttyUSB*, ttyACM* and opens "COM" & n relative to its working directory.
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

cd "$out"
export LD_PRELOAD="$run/libptyfix.so" MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then mono UniversalConfigTool.exe "$@"; else xvfb-run -a mono UniversalConfigTool.exe "$@"; fi
