#!/bin/bash
# Builds the program, its stand-ins and the tests, starts the SQL Server stand-in on a new database,
# and runs the tests under Xvfb and Mono. Prints "N passed, N failed" last.
set -e
cd "$(dirname "$0")"
export LANG=ja_JP.SJIS LC_ALL=ja_JP.SJIS
dotnet build tests/BankPaider.Tests/BankPaider.Tests.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServerStandIn.vbproj -nologo -v q
DATA=$(mktemp -d)
./stubs/SqlServer/run --port 14330 --db "$DATA/PaiderNew.sqlite" --schema src/PaiderNew.sql > "$DATA/sqlserver.log" 2>&1 &
SQLPID=$!
trap 'kill $SQLPID 2>/dev/null; rm -rf "$DATA"' EXIT
for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.2; done
XUNIT=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
set +e
timeout 900 xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono "$XUNIT" tests/BankPaider.Tests/bin/Debug/net48/BankPaider.Tests.dll \
  -noappdomain -parallel none -nocolor 2>&1 | tee "$DATA/xunit.log"
RC=${PIPESTATUS[0]}
set -e
SUMMARY=$(awk '/Total: [0-9]+/ { for (i=1;i<=NF;i++) { if ($i=="Total:") t+=$(i+1); if ($i=="Errors:") e+=$(i+1); if ($i=="Failed:") f+=$(i+1) } }
     END { gsub(",","",t); printf "%d passed, %d failed\n", t-f-e, f+e }' "$DATA/xunit.log")
# At times libgdiplus aborts in a font finalizer while Mono exits (a double free in fontconfig), after the
# runner has printed its summary: such a run is judged by its summary.
if [ $RC -ne 0 ] && sed -n '/TEST EXECUTION SUMMARY/,$p' "$DATA/xunit.log" | grep -q "Native Crash Reporting" \
   && [ "${SUMMARY##*, }" = "0 failed" ] && [ "${SUMMARY%% *}" != 0 ]; then
  echo "(Mono crashed while exiting, after the tests)"
  RC=0
fi
echo "$SUMMARY"
exit $RC
