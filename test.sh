#!/usr/bin/env bash
# Starts the site (start.sh), runs the tests against it, and stops it.
set -euo pipefail
cd "$(dirname "$0")"
export PORT=${PORT:-8080}
export PAGE_URL=http://127.0.0.1:$PORT/IP/DischargeBilling.aspx

bash start.sh > .site.log 2>&1 &
site=$!
trap 'kill $site 2>/dev/null; wait $site 2>/dev/null || true' EXIT
for attempt in $(seq 1 120); do
    curl -sf -o /dev/null "$PAGE_URL" && break
    kill -0 $site 2>/dev/null || { cat .site.log; exit 1; }
    sleep 2
done
dotnet test tests/PageTests
