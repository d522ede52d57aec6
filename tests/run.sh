#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Xvfb with Mono.
# With no arguments each test class runs in a Mono process of its own; arguments (-class, -method)
# go to one runner as they are.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/LansaZo.Tests/LansaZo.Tests.vbproj -nologo -v q || exit 1
# The GPS test opens a socat pty with SerialPort: preload the stand-in's ioctl shim (stubs/gps).
mkdir -p stubs/gps/bin && gcc -shared -fPIC -o stubs/gps/bin/ptyshim.so stubs/gps/ptyshim.c -ldl || exit 1
shim="$PWD/stubs/gps/bin/ptyshim.so"
shapes="$PWD/src/Shapes"
classes=$(sed -n 's/^Public Class \([A-Za-z0-9]*Tests\)$/LansaZo.Tests.\1/p' tests/LansaZo.Tests/*.vb)
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1600x1000x24 >/dev/null 2>&1 &
  xvfb=$!
  trap 'kill $xvfb 2>/dev/null' EXIT
  export DISPLAY=:97
  sleep 2
fi
cd tests/LansaZo.Tests/bin/Debug/net48
: >tests.log
# The runner sits next to LansaZo.exe, so Application.StartupPath is the program's folder.
# A modal box that no test answers would wait for ever: a run is cut off after 25 minutes.
# Mono 6.8's garbage collector now and then aborts the process (SIGABRT/SIGSEGV inside sgen while
# the forms are built); a larger nursery (fewer minor collections) makes that rarer, and a run that
# ends by a signal is started again, at most twice. Each run starts from the shipped structure
# lists, which a test cut off in the middle would leave changed.
runner() {
  local rc
  for try in 1 2 3; do
    cp "$shapes"/*.txt Shapes/
    MONO_GC_PARAMS=nursery-size=64m LD_PRELOAD=$shim MONO_IOMAP=all LANG=C LC_ALL=C timeout 1500 mono --debug xunit.console.exe LansaZo.Tests.dll "$@" >run.log 2>&1
    rc=$?
    if [ $rc -le 128 ] || [ $rc -eq 137 ] || [ $try -eq 3 ]; then
      tee -a tests.log <run.log
      return $rc
    fi
    grep -v '^#\|^\s*0x' run.log
    echo "runner ended by signal $((rc - 128)) (Mono runtime): run again" | tee -a tests.log
  done
}
rc=0
if [ $# -gt 0 ]; then
  runner "$@" || rc=$?
else
  for c in $classes; do runner -class "$c" || rc=$?; done
fi
read -r t e f s <<<"$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' tests.log |
  grep -o '[0-9]\+' | paste - - - - | awk '{t+=$1; e+=$2; f+=$3; s+=$4} END {print t+0, e+0, f+0, s+0}')"
echo "tests: $((t - e - f - s)) passed, $((f + e)) failed, $s skipped"
exit $rc
