#!/usr/bin/env bash
# Starts the program under Mono (under xvfb-run -a where there is no display).
# A .cgs settings file given as the argument opens at the start.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
exe=$here/001_BelnoRa/src/bin/Debug/net48/BelnoRa.exe
[ -f "$exe" ] || dotnet build "$here/BelnoRa.sln" -nologo -v q
export MONO_IOMAP=all
run=(mono "$exe" "$@")
[ -n "${DISPLAY:-}" ] || run=(xvfb-run -a "${run[@]}")
exec "${run[@]}"
