#!/usr/bin/env bash
# Starts the program under Mono (under xvfb-run -a where there is no display).
# A .cgs settings file given as the argument opens at the start. With --charger first, the charger
# stand-in (stubs/) is attached to /dev/ttyUSB0 (or CHARGER_PORT) while the program runs.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
exe=$here/001_BelnoRa/src/bin/Debug/net48/BelnoRa.exe
[ -f "$exe" ] || dotnet build "$here/BelnoRa.sln" -nologo -v q
export MONO_IOMAP=all
if [ "${1:-}" = "--charger" ]; then
  shift
  port=${CHARGER_PORT:-/dev/ttyUSB0}
  export MONO_CONFIG=$(bash "$here/stubs/mono-pty-config.sh")
  bash "$here/stubs/run-charger.sh" "$port" &
  charger=$!
  trap 'kill $charger 2>/dev/null || true' EXIT
  while [ ! -e "$port" ]; do sleep 0.2; done
fi
run=(mono "$exe" "$@")
[ -n "${DISPLAY:-}" ] || run=(xvfb-run -a "${run[@]}")
"${run[@]}"
