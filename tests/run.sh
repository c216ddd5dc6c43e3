#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, starts the SQL Server stand-in (on a new database)
# and a virtual display when none is there, runs every test under Mono, then stops what it started.
set -u
cd "$(dirname "$0")/.."
ROOT=$(pwd)
PORT=${CONTACTNET_SQL_PORT:-1433}
started=()
cleanup() { for p in "${started[@]}"; do kill "$p" 2>/dev/null; done; }
trap cleanup EXIT

dotnet build stubs/SqlServer/SqlServer.vbproj -c Release -v q -nologo || exit 1
dotnet build tests/Tests.vbproj -v q -nologo || exit 1

if ! (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null; then
  DB=$(mktemp -d)/ContactNet.db
  dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll --port "$PORT" --db "$DB" --schema "$ROOT/src/Database/ContactNet.sql" > "$ROOT/tests/bin/sqlserver.log" 2>&1 &
  started+=($!)
  for i in $(seq 1 100); do (exec 3<>/dev/tcp/127.0.0.1/$PORT) 2>/dev/null && break; sleep 0.2; done
fi
if [ -z "${DISPLAY:-}" ]; then
  n=97; while [ -e /tmp/.X$n-lock ]; do n=$((n + 1)); done
  Xvfb :$n -screen 0 1280x1024x24 -nolisten tcp > /dev/null 2>&1 &
  started+=($!)
  export DISPLAY=:$n
  sleep 1
fi

OUT=tests/bin/Debug/net48
PACKAGES=$(dotnet nuget locals global-packages -l | sed -E 's/^global-packages: //')
RUNNER="${PACKAGES%/}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
(cd "$OUT" && mono "$RUNNER" ContactNet.Tests.dll -noappdomain -parallel none) | tee tests/bin/results.txt
status=${PIPESTATUS[0]}
line=$(grep -E "Total: [0-9]+" tests/bin/results.txt | tail -1)
total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/')
failed=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
errors=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
skipped=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
if [ -z "$line" ]; then echo "0 passed, 1 failed"; exit 1; fi
echo "$((total - failed - skipped)) passed, $((failed + errors)) failed, $skipped skipped"
[ "$status" -eq 0 ] && [ "$failed" -eq 0 ] && [ "$errors" -eq 0 ] && [ "$total" -gt 0 ]
