#!/bin/bash
# Starts the SQL Server stand-in (database ~/.bankpaider/PaiderNew.sqlite) and the program at its login form,
# on $DISPLAY or, without one, under Xvfb; under Mono with a Japanese Shift_JIS locale.
# Printed and faxed pages are written as PNG files to $AR_PRINTER_DIR (default ~/.bankpaider/printer).
set -e
cd "$(dirname "$0")"
export LANG=ja_JP.SJIS LC_ALL=ja_JP.SJIS
export AR_PRINTER_DIR=${AR_PRINTER_DIR:-~/.bankpaider/printer}
dotnet build src/BankPaider.vbproj -nologo -v q
mkdir -p ~/.bankpaider
./stubs/SqlServer/run --port 14330 --db ~/.bankpaider/PaiderNew.sqlite --schema src/PaiderNew.sql > ~/.bankpaider/sqlserver.log 2>&1 &
SQLPID=$!
trap 'kill $SQLPID 2>/dev/null' EXIT
for i in $(seq 100); do (exec 3<>/dev/tcp/127.0.0.1/14330) 2>/dev/null && break; sleep 0.2; done
if [ -n "$DISPLAY" ]; then
  mono src/bin/Debug/net48/BankPaider.exe
else
  xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" mono src/bin/Debug/net48/BankPaider.exe
fi
