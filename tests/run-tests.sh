#!/usr/bin/env bash
# Builds the program, starts the SQL Server stand-in (stubs/SqlServer) on a new database file with
# the schema, runs the tests under Mono, then stops the stand-in. The forms need DISPLAY set.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build stubs/SqlServer -v quiet -nologo
database=$(mktemp -u /tmp/inspection-tests-XXXXXX.db)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStandIn.dll "$database" 1433 src/Schema.sql &
server=$!
trap 'kill $server; rm -f "$database"' EXIT
for _ in $(seq 100); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
dotnet test tests/InspectionViewer.Tests
