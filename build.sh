#!/usr/bin/env bash
# Builds everything, then runs the tests under Mono.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build BelnoRa.sln -nologo -v q
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
log=$(mktemp)
status=0
mono "$runner" tests/*/bin/Debug/net48/*.Tests.dll -nologo -noappdomain > "$log" 2>&1 || status=$?
grep -v '^Log Entry\|^  :' "$log"
# The plain closing line: N passed, N failed.
awk '/Total: [0-9]+, Errors/ { gsub(",", ""); t += $3; e += $5; f += $7; s += $9 }
     END { print t - e - f - s " passed, " e + f " failed, " s " skipped" }' "$log"
rm -f "$log"
exit $status
