#!/bin/bash
# Start command: builds the program and the user32/gdi32 stand-in (stubs/win32), then runs the
# program under Mono, under Xvfb with a window manager (openbox) when there is no display. Its
# arguments go to the program (an .hcf file to open, or an hcfx: portal session). The stand-in
# scripts in stubs/ end here.
set -e
root=$(cd "$(dirname "$0")" && pwd)
out=$root/UniversalConfigTool/src/bin/Debug/net48
[ -n "${NO_APP_BUILD:-}" ] || dotnet build "$root/UniversalConfigTool/src/App.vbproj" -nologo -v q
gcc -shared -fPIC -O2 -o "$out/libwin32.so" "$root/stubs/win32/win32.c"
cd "$out"
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then mono UniversalConfigTool.exe "$@"
else xvfb-run -a -s "-screen 0 1920x1080x24" bash -c 'openbox & wm=$!; mono UniversalConfigTool.exe "$@"; rc=$?; kill $wm; exit $rc' start.sh "$@"; fi
