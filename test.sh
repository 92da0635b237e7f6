#!/bin/bash
# Builds NorlaZo, the stand-ins and the tests, starts the stand-ins (SQL Server stand-in on
# 127.0.0.1:1433 with a fresh data folder, MariaDB for the Fendevia source) and runs the xunit
# tests under xvfb-run. Exits non-zero when a test fails.
set -e
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build -v q -nologo stubs/SqlServer/SqlServerStandIn.vbproj
dotnet build -v q -nologo tests/NorlaZo.Tests.vbproj
bash stubs/Fendevia/start-mariadb.sh
SQLDATA=$(mktemp -d)
mono stubs/SqlServer/bin/Debug/net48/SqlServerStandIn.exe 1433 /data:"$SQLDATA" > "$SQLDATA/server.log" 2>&1 &
SQLPID=$!
trap 'kill $SQLPID 2>/dev/null || true' EXIT
for i in $(seq 1 30); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.5; done
OUT=tests/bin/Debug/net48
NUGET=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")
cp -n "$NUGET"xunit.runner.console/2.9.3/tools/net472/* "$OUT"/
set +e
(cd "$OUT" && xvfb-run -a mono xunit.console.exe NorlaZo.Tests.dll -noshadow -parallel none -xml results.xml)
RC=$?
set -e
python3 - "$OUT/results.xml" <<'PY' || true
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
print(f"{int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {int(a.get('skipped'))} skipped")
PY
exit $RC
