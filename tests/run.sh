#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Xvfb with Mono.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/LansaZo.Tests/LansaZo.Tests.vbproj -nologo -v q || exit 1
# The GPS test opens a socat pty with SerialPort: preload the stand-in's ioctl shim (stubs/gps).
mkdir -p stubs/gps/bin && gcc -shared -fPIC -o stubs/gps/bin/ptyshim.so stubs/gps/ptyshim.c -ldl || exit 1
shim="$PWD/stubs/gps/bin/ptyshim.so"
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1600x1000x24 >/dev/null 2>&1 &
  xvfb=$!
  trap 'kill $xvfb 2>/dev/null' EXIT
  export DISPLAY=:97
  sleep 2
fi
cd tests/LansaZo.Tests/bin/Debug/net48
# The runner sits next to LansaZo.exe, so Application.StartupPath is the program's folder.
# A modal box that no test answers would wait for ever: the run is cut off after 25 minutes.
LD_PRELOAD=$shim MONO_IOMAP=all LANG=C LC_ALL=C timeout 1500 mono --debug xunit.console.exe LansaZo.Tests.dll "$@" 2>&1 | tee tests.log
rc=${PIPESTATUS[0]}
total=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' tests.log | tail -1)
if [ -n "$total" ]; then
  read -r t e f s <<<"$(echo "$total" | grep -o '[0-9]\+' | tr '\n' ' ')"
  echo "tests: $((t - e - f - s)) passed, $((f + e)) failed, $s skipped"
fi
exit $rc
