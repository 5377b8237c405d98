#!/usr/bin/env bash
# Panel stand-in (stubs/panel): makes the pty pair DIR/COMn <-> DIR/PANELn with socat and runs the
# panel (Panel.exe under mono) on DIR/PANELn, keeping its state in DIR/panelN.
# Usage: start-panel.sh DIR N [--no-panel] [Panel.exe options, see README.md]
# --no-panel makes the pair only (a panel that is switched off). Prints "ready" lines once the
# port can be opened; stops (and removes the pair) on SIGTERM/SIGINT or when the panel ends.
set -eu
here="$(cd "$(dirname "$0")" && pwd)"
dir="$(cd "$1" && pwd)"; n="$2"; shift 2
exe="$(ls "$here"/bin/*/net48/Panel.exe 2>/dev/null | head -1 || true)"
if [ -z "$exe" ] || [ ! -f "$(dirname "$exe")/libptyioctl.so" ]; then
  dotnet build "$here/Panel.vbproj" >&2
  exe="$(ls "$here"/bin/*/net48/Panel.exe | head -1)"
fi
pids=""
trap 'kill $pids 2>/dev/null || true' EXIT
trap 'exit 143' TERM INT
rm -f "$dir/COM$n" "$dir/PANEL$n"
socat pty,raw,echo=0,link="$dir/COM$n" pty,raw,echo=0,link="$dir/PANEL$n" & pids="$!"
for _ in $(seq 100); do [ -e "$dir/COM$n" ] && [ -e "$dir/PANEL$n" ] && break; sleep 0.05; done
if [ "${1:-}" = "--no-panel" ]; then
  echo "ready: $dir/COM$n (no panel)"
  wait
else
  mono "$exe" "$dir/PANEL$n" "$dir/panel$n" "$@" & pids="$pids $!"
  wait "$!"
fi
