#!/bin/bash
# The test command (README): builds the pty shim of the device stand-in (stubs/device/ptyfix.c) and
# the tests, then runs each test class under Xvfb with openbox (so that the forms get Activated and
# Deactivate) and Mono in a test host of its own, since the program keeps its state in globals, and
# prints the totals as "N passed, N failed".
cd "$(dirname "$0")/.."
mkdir -p stubs/device/run && gcc -shared -fPIC -O2 -o stubs/device/run/libptyfix.so stubs/device/ptyfix.c -ldl || exit 1
export LD_PRELOAD=$PWD/stubs/device/run/libptyfix.so MONO_IOMAP=all
dotnet build tests/UniversalConfigTool.Tests -nologo -v q || exit 1
passed=0; failed=0
for class in StartTests ModelTests ConfigFileTests WebTests DeviceLinkTests DeviceToolsTests BleTests; do
  log=$(mktemp)
  xvfb-run -a -s "-screen 0 1920x1080x24" bash -c 'openbox & wm=$!; dotnet test tests/UniversalConfigTool.Tests --no-build \
    --blame-hang-timeout 4m --filter "FullyQualifiedName~$0."; rc=$?; kill $wm; exit $rc' $class 2>&1 | tee "$log"
  p=$(grep -oE 'Passed: +[0-9]+' "$log" | tail -1 | grep -oE '[0-9]+')
  f=$(grep -oE 'Failed: +[0-9]+' "$log" | tail -1 | grep -oE '[0-9]+')
  [ -n "$p$f" ] || f=1
  passed=$((passed + ${p:-0})); failed=$((failed + ${f:-0})); rm -f "$log"
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ] && [ "$passed" -gt 0 ]
