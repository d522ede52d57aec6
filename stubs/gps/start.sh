#!/usr/bin/env bash
# Stand-in for a GPS receiver on a serial port: builds the ioctl shim (ptyshim.so) and the feeder,
# makes a socat pseudo-terminal pair, and feeds $GPGGA sentences into one end; fMain opens the other.
# Usage: bash stubs/gps/start.sh [LAT LON SPEED HEADING [ELEVATION] [HZ]]
#   default: -23.9 29.45 11 180 (south at 11 m/s), 1250 m, 1 Hz. Stop it with Ctrl-C.
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
mkdir -p "$here/bin"
gcc -shared -fPIC -o "$here/bin/ptyshim.so" "$here/ptyshim.c" -ldl
dotnet build "$here/GpsFeeder.vbproj" -nologo -v q >/dev/null
socat -d -d pty,raw,echo=0,link="$here/bin/gpsA" pty,raw,echo=0,link="$here/bin/gpsB" 2>"$here/bin/socat.log" &
socat_pid=$!
trap 'kill $socat_pid 2>/dev/null' EXIT
for i in $(seq 50); do [ -e "$here/bin/gpsB" ] && break; sleep 0.1; done
echo "GPS port to type in fMain:  $here/bin/gpsA"
echo "Start the program with the shim, e.g.:"
echo "  cd src/bin/Debug/net48 && LD_PRELOAD=$here/bin/ptyshim.so MONO_IOMAP=all LANG=C mono LansaZo.exe"
if [ $# -eq 0 ]; then set -- -23.9 29.45 11 180; fi
mono "$here/bin/Debug/net48/GpsFeeder.exe" "$here/bin/gpsB" "$@"
