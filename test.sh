#!/usr/bin/env bash
# Builds the site, starts it on a fresh database on 127.0.0.1:$PORT (8090 by default), runs the
# tests against it, and stops it. The database src/App_Data/UTIEntry.db is made anew.
set -uo pipefail
ROOT=$(cd "$(dirname "$0")" && pwd)
export PORT=${PORT:-8090}
mkdir -p "$ROOT/.run"
FRESH_DB=1 "$ROOT/start.sh" > "$ROOT/.run/test-site.log" 2>&1 &
SITE=$!
trap 'kill $SITE 2>/dev/null; wait $SITE 2>/dev/null' EXIT

for _ in $(seq 1 180); do
  curl -s -o /dev/null -f "http://127.0.0.1:$PORT/SignIn.aspx?Pt_No=&IpNo=&DoCode=" -L && break
  kill -0 $SITE 2>/dev/null || { cat "$ROOT/.run/test-site.log"; echo "the site did not start"; exit 1; }
  sleep 1
done

UTI_URL="http://127.0.0.1:$PORT" UTI_DB="$ROOT/src/App_Data/UTIEntry.db" \
  dotnet test "$ROOT/tests/UTIEntryForm.Tests" 2>&1 | tee "$ROOT/.run/test.log"
status=${PIPESTATUS[0]}
summary=$(grep -E "(Passed|Failed)!  - Failed:" "$ROOT/.run/test.log" | tail -1)
passed=$(sed -E 's/.*Passed: *([0-9]+).*/\1/' <<< "$summary")
failed=$(sed -E 's/.*Failed: *([0-9]+), Passed.*/\1/' <<< "$summary")
echo "${passed:-0} passed, ${failed:-0} failed"
exit $status
