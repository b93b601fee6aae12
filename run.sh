#!/usr/bin/env bash
# NORRIREX: ./run.sh test   starts the database and the SQL Server stand-in, builds and runs the tests
#           ./run.sh start  starts the database and the SQL Server stand-in, builds and runs the program
set -euo pipefail
cd "$(dirname "$0")"
root=$PWD
export MONO_IOMAP=all
mode=${1:-start}

dotnet build stubs/SqlServer/SqlServer.vbproj -c Release -v q -nologo
bash db/start.sh
dotnet stubs/SqlServer/bin/Release/net10.0/SqlServer.dll > /tmp/norrirex-sqlserver.log 2>&1 &
standin=$!
trap 'kill $standin 2>/dev/null || true; bash "$root/db/stop.sh" || true' EXIT
for _ in $(seq 1 100); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.1; done

if [ "$mode" = test ]; then
  xvfb-run -a dotnet test tests/NORRIREX.Tests/NORRIREX.Tests.vbproj -nologo
else
  dotnet build src/NORRIREX.vbproj -c Release -v q -nologo
  cd src/bin/Release/net48
  if [ -n "${DISPLAY:-}" ]; then mono NORRIREX.exe; else xvfb-run -a mono NORRIREX.exe; fi
fi
