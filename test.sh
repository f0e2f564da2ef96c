#!/usr/bin/env bash
# Builds all six parts, the SQL Server stand-in and the tests, then runs the tests under Mono with
# their own stand-in (127.0.0.1,14331) on a fresh data folder, and Xvfb when there is no display
# (-noreset: an X server that resets when a client leaves sometimes refused the windows' connection).
set -euo pipefail
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" "$0" "$@"
fi
cd "$(dirname "$0")"
dotnet build Donors.slnx -nologo -v q
data=$(mktemp -d)
dotnet stubs/sqlserver/bin/Debug/net10.0/sqlserver.dll 14331 "$data" \
  DonorMisc3/DonorDB.sql test1dno/basicPay.sql > "$data/sqlserver.log" 2>&1 &
server=$!
trap 'kill $server 2> /dev/null; rm -rf "$data"' EXIT
for _ in $(seq 100); do
  (exec 3<> /dev/tcp/127.0.0.1/14331) 2> /dev/null && break
  sleep 0.2
done
dotnet test tests/Tests.vbproj --no-build -nologo
