#!/usr/bin/env bash
# Builds everything, then runs the tests under Mono, on a virtual display, with the charger
# stand-in (stubs/) attached to the port CHARGER_PORT.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build BelnoRa.sln -nologo -v q
export CHARGER_PORT=${CHARGER_PORT:-/dev/ttyCharger0}
export MONO_CONFIG=$(bash stubs/mono-pty-config.sh)
bash stubs/run-charger.sh "$CHARGER_PORT" &
charger=$!
trap 'kill $charger 2>/dev/null || true' EXIT
while [ ! -e "$CHARGER_PORT" ]; do sleep 0.2; done
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
log=$(mktemp)
status=0
xvfb-run -a mono "$runner" tests/*/bin/Debug/net48/*.Tests.dll -nologo -noappdomain > "$log" 2>&1 || status=$?
grep -v '^Log Entry\|^  :\|^   *at ' "$log" || true
# The plain closing line: N passed, N failed.
awk '/Total: +[0-9]+, Errors/ { gsub(",", ""); t += $3; e += $5; f += $7; s += $9 }
     END { print t - e - f - s " passed, " e + f " failed, " s " skipped" }' "$log"
rm -f "$log"
exit $status
