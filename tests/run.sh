#!/usr/bin/env bash
# Builds everything and runs the tests. Where there is no display, under an Xvfb of their own:
# Xvfb picks a free display number itself (-displayfd) and takes local clients without xauth,
# whose entries are keyed by the host name (xvfb-run's were seen refused once the name changed).
# -noreset: without it, about one run in five failed every test with "Could not open display"
# (the server resets when its last client leaves); none did in 20 runs with it.
set -u
cd "$(dirname "$0")/.."
if [ -z "${DISPLAY:-}" ]; then
  numero=$(mktemp)
  Xvfb -displayfd 3 -nolisten tcp -noreset -screen 0 1280x1024x24 3>"$numero" 2>"$numero.log" &
  xvfb=$!
  trap 'kill $xvfb 2>/dev/null; rm -f "$numero" "$numero.log"' EXIT
  for i in $(seq 100); do
    grep -q . "$numero" && break
    kill -0 $xvfb 2>/dev/null || break
    sleep 0.1
  done
  grep -q . "$numero" || { cat "$numero.log" >&2; echo "Xvfb did not start" >&2; exit 1; }
  export DISPLAY=:$(head -n 1 "$numero")
fi
dotnet test tests/TorveLin.Tests
