#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, starts the SQL Server stand-in (on a new database)
# and a virtual display when none is there, runs every test under Mono, then stops what it started.
set -u
cd "$(dirname "$0")/.."
. ./services.sh
dotnet build tests/Tests.vbproj -v q -nologo || exit 1
start_services "$(mktemp -d)/ContactNet.db" tests/bin/sqlserver.log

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
