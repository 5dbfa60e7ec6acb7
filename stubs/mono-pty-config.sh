#!/usr/bin/env bash
# For the charger stand-in's port: Mono 6.8's SerialPort.Open fails on a pseudo-terminal. This
# writes a copy of /etc/mono/config (to the argument, default $TMPDIR/mono-pty-config) with the
# dllmap that lets it open, and prints the path. Use it for the PROGRAM's mono:
#   MONO_CONFIG="$(stubs/mono-pty-config.sh)" mono BelnoRa.exe
set -euo pipefail
OUT="${1:-${TMPDIR:-/tmp}/mono-pty-config}"
MAP='<dllmap dll="MonoPosixHelper" os="!windows"><dllentry dll="libc.so.6" name="set_signal" target="abs"/></dllmap>'
awk -v map="$MAP" '/MonoPosixHelper/ && !done { print "\t" map; done = 1 } { print }' /etc/mono/config > "$OUT"
echo "$OUT"
