#!/usr/bin/env bash
# Builds the solution and runs every test under Mono on a virtual display, starting first the
# stand-ins that the tests need (see README.md). Exits non-zero when a build or a test fails.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
stubs/Printer/start.sh
# the SQL Server stand-in (127.0.0.1, port IP_SQL_PORT, default 14330) that the database tests use
stubs/SqlServer/start.sh
trap 'stubs/SqlServer/stop.sh >/dev/null 2>&1 || true' EXIT
log=$(mktemp)
status=0
xvfb-run -a dotnet test InsurancePro.sln 2>&1 | tee "$log" || status=$?
passed=$(grep -oE 'Passed: +[0-9]+' "$log" | awk '{s+=$2} END {print s+0}')
failed=$(grep -oE 'Failed: +[0-9]+' "$log" | awk '{s+=$2} END {print s+0}')
rm -f "$log"
echo "$passed passed, $failed failed"
exit $status
