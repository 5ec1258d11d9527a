#!/usr/bin/env bash
# Starts Inspection Viewer as its users run it: the SQL Server stand-in (stubs/SqlServer) on
# inspection.db (the schema is applied when the file is new; any SQL scripts given as arguments run
# too), then the program under Mono. The stand-in stops when the program ends.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/InspectionViewer.vbproj -v quiet -nologo
dotnet build stubs/SqlServer -v quiet -nologo
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStandIn.dll inspection.db 1433 src/Schema.sql "$@" &
server=$!
trap 'kill $server' EXIT
for _ in $(seq 100); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
mono src/bin/Debug/net48/InspectionViewer.exe
