#!/usr/bin/env bash
# Stand-in for the charger: makes the serial port (argument, default /dev/ttyUSB0) with socat
# and runs the built stand-in behind it until socat ends. Build it first with
#   dotnet build stubs/ChargerStandIn/ChargerStandIn.vbproj
set -euo pipefail
PORT="${1:-/dev/ttyUSB0}"
EXE="$(cd "$(dirname "$0")" && pwd)/ChargerStandIn/bin/Debug/net48/ChargerStandIn.exe"
[ -f "$EXE" ] || { echo "not built: $EXE" >&2; exit 1; }
exec socat pty,raw,echo=0,link="$PORT" EXEC:"mono $EXE"
