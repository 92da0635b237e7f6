#!/bin/bash
# Starts NorlaZo with what it needs here: builds it, starts the SQL Server stand-in
# (stubs/SqlServer) on 127.0.0.1:1433 unless something already listens there, then runs the
# program under xvfb-run when there is no display. Arguments go to NorlaZo (command-line mode).
set -e
cd "$(dirname "$0")"
dotnet build -v q -nologo src/NorlaZo.vbproj >/dev/null
dotnet build -v q -nologo stubs/SqlServer/SqlServerStandIn.vbproj >/dev/null
export MONO_IOMAP=all
bash stubs/Fendevia/start-mariadb.sh > /tmp/norlazo-mariadb-start.log 2>&1 || echo "MariaDB (Fendevia source) not started: see /tmp/norlazo-mariadb-start.log"
if ! (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  mkdir -p stubs/SqlServer/data
  nohup mono stubs/SqlServer/bin/Debug/net48/SqlServerStandIn.exe 1433 /data:"$PWD/stubs/SqlServer/data" \
    > /tmp/norlazo-sqlserver.log 2>&1 &
  for i in $(seq 1 30); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.5; done
fi
cd src/bin/Debug/net48
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a mono NorlaZo.exe "$@"
else
  exec mono NorlaZo.exe "$@"
fi
