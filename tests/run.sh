#!/usr/bin/env bash
# The test command: builds the program, its tests and the SQL Server stand-in (stubs/SqlServer),
# starts the stand-in on a fresh database on 127.0.0.1:14333 (UI.TestDatabase),
# runs the tests under Mono with xunit's console runner, on $DISPLAY or under xvfb-run, then stops it.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/TALDANOR.Tests/TALDANOR.Tests.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q

answers() { (exec 3<>/dev/tcp/127.0.0.1/14333) 2>/dev/null; }
if answers; then echo "Port 14333 is taken: the tests need their own SQL Server stand-in there." >&2; exit 1; fi
work=$(mktemp -d)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 14333 --database "$work/TALDANOR.db" --schema src/Database.sql > "$work/sqlserver.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null; rm -rf "$work"' EXIT
for _ in $(seq 150); do answers && break; sleep 0.2; done

packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# Settings the tests save go to a folder of their own, not the user's.
export XDG_DATA_HOME="$work" XDG_CONFIG_HOME="$work"
tests=(mono "$runner" tests/TALDANOR.Tests/bin/Debug/net48/TALDANOR.Tests.dll -parallel none -noshadow)
[ -n "${DISPLAY:-}" ] || tests=(xvfb-run -a "${tests[@]}")
status=0
"${tests[@]}" | tee "$work/tests.log" || status=$?
# The runner's summary as a plain closing line.
awk -F'[:,] *' '/Total:/ { print $2 - $4 - $6 - $8 " passed, " $4 + $6 " failed, " $8 " skipped" }' "$work/tests.log"
exit $status
