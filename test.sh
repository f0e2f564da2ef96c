#!/usr/bin/env bash
# Builds all six parts, the SQL Server stand-in and the tests, then runs the tests under Mono with
# their own stand-in (127.0.0.1,14331) on a fresh data folder, and Xvfb when there is no display.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build Donors.slnx -nologo -v q
data=$(mktemp -d)
dotnet stubs/sqlserver/bin/Debug/net10.0/sqlserver.dll 14331 "$data" \
  DonorMisc3/DonorDB.sql test1dno/basicPay.sql > "$data/sqlserver.log" 2>&1 &
pids=$!
xvfb=
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :97 -screen 0 1280x1024x24 > /dev/null 2>&1 &
  xvfb=$!
  pids="$pids $xvfb"
  export DISPLAY=:97
fi
trap 'kill $pids 2> /dev/null; rm -rf "$data"' EXIT
for _ in $(seq 100); do
  (exec 3<> /dev/tcp/127.0.0.1/14331) 2> /dev/null && [ -z "$xvfb" -o -S /tmp/.X11-unix/X97 ] && break
  sleep 0.2
done
dotnet test tests/Tests.vbproj --no-build -nologo
