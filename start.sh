#!/usr/bin/env bash
# Starts TALDANOR: builds it and the SQL Server stand-in (stubs/SqlServer), starts the stand-in on
# .data/TALDANOR.db (kept between runs) unless a server already answers on 127.0.0.1:1433, then
# runs the program under Mono, on $DISPLAY or, where there is none, under xvfb-run.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/TALDANOR.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
answers() { (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; }
if ! answers; then
  mkdir -p .data
  dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 1433 --database .data/TALDANOR.db --schema src/Database.sql > .data/sqlserver.log 2>&1 &
  server=$!
  trap 'kill $server 2>/dev/null' EXIT
  for _ in $(seq 100); do answers && break; sleep 0.2; done
fi
if [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/net48/TALDANOR.exe
else
  xvfb-run -a mono src/bin/Debug/net48/TALDANOR.exe
fi
