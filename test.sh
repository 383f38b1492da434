#!/usr/bin/env bash
# Builds everything and starts the application with start.sh, then runs the tests against it.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
log=/tmp/fennoren-start.log
bash "$root/start.sh" > "$log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null; wait $server 2>/dev/null || true' EXIT
# The first request also compiles the page.
for i in $(seq 300); do
  curl -sf -o /dev/null http://127.0.0.1:8080/ShowDorrenia.aspx && break
  if ! kill -0 $server 2>/dev/null || [ "$i" = 300 ]; then cat "$log"; exit 1; fi
  sleep 2
done
dotnet test "$root/Fennoren.slnx" --no-build
