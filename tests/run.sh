#!/bin/bash
# The test command (README): builds the pty shim of the device stand-in (stubs/device/ptyfix.c),
# then builds and runs the VB xunit tests under Xvfb and Mono.
cd "$(dirname "$0")/.."
mkdir -p stubs/device/run && gcc -shared -fPIC -O2 -o stubs/device/run/libptyfix.so stubs/device/ptyfix.c -ldl || exit 1
export LD_PRELOAD=$PWD/stubs/device/run/libptyfix.so MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1920x1080x24" dotnet test tests/UniversalConfigTool.Tests "$@"
