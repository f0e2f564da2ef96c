#!/usr/bin/env bash
# Starts one program under Mono: ./run.sh DonorMisc1 | DonorMisc2 | test1dno
# First builds, and brings up the SQL Server stand-in (stubs/sqlserver) on 127.0.0.1,14330 with its data
# folder data/, which lasts between runs, unless it is already listening.
set -euo pipefail
cd "$(dirname "$0")"
case "${1:-}" in
  DonorMisc1) program=DonorMisc1/bin/Debug/net48/DonorMisc1.exe ;;
  DonorMisc2) program=DonorMisc2/bin/Debug/net48/DonorMisc2.exe ;;
  test1dno) program=test1dno/bin/Debug/net48/test1dno.exe ;;
  *) echo "usage: ./run.sh DonorMisc1|DonorMisc2|test1dno" >&2; exit 2 ;;
esac
dotnet build Donors.slnx -nologo -v q > /dev/null
if ! (exec 3<> /dev/tcp/127.0.0.1/14330) 2> /dev/null; then
  mkdir -p data
  nohup dotnet stubs/sqlserver/bin/Debug/net10.0/sqlserver.dll 14330 data \
    DonorMisc3/DonorDB.sql test1dno/basicPay.sql >> data/sqlserver.log 2>&1 &
  for _ in $(seq 100); do
    (exec 3<> /dev/tcp/127.0.0.1/14330) 2> /dev/null && break
    sleep 0.2
  done
fi
exec mono "$program"
