#!/usr/bin/env bash
# Installs what is missing, builds BRAVONO and its tests and runs them (README). Ends with the line
# "N passed, N failed".
set -e
cd "$(dirname "$0")"
bash stubs/setup.sh
# the tests' own database, apart from the one ./start.sh uses
export BRAVONO_PGPORT=5498
bash stubs/db.sh /var/tmp/bravono-pg-tests
bash stubs/printer.sh
. stubs/env.sh
log=$(mktemp)
set +e
xvfb-run -a dotnet test tests/BRAVONO.Tests/BRAVONO.Tests.vbproj -nologo --blame-hang-timeout 5min 2>&1 | tee "$log"
status=${PIPESTATUS[0]}
set -e
summary=$(grep -E '(Passed|Failed)!' "$log" | tail -1)
passed=$(echo "$summary" | sed -nE 's/.*Passed: *([0-9]+).*/\1/p')
failed=$(echo "$summary" | sed -nE 's/.*Failed: *([0-9]+).*/\1/p')
echo "${passed:-0} passed, ${failed:-0} failed"
[ "$status" -eq 0 ] && [ -n "$summary" ]
