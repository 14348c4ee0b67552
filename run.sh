#!/usr/bin/env bash
# ./run.sh test  - builds everything, starts PostgreSQL and the SQL Server stand-in, runs the tests under Xvfb
# ./run.sh hr    - builds and starts HR (the stand-in database is started first)
# ./run.sh conn  - builds and starts ConnectionStringDialogTest, which writes bin/conn.txt for HR
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
export LANG=${HR_LANG:-ar_EG.UTF-8}   # Arabic, Gregorian: month names as propMonthes holds them, dates day first (dd/MM/yyyy)
build() { dotnet build "$1" -nologo -v q -clp:NoSummary; }
case "${1:-test}" in
  test)
    build tests/HR.Tests.vbproj
    stubs/Printer/start-printer.sh
    # libgdiplus can crash while the GC finalizes fonts (a double free), which aborts the test host whatever the
    # test; such an aborted run is run once more on a fresh database. no-gdb-backtrace: the crash ends the host at
    # once instead of hanging in Mono's crash report.
    export MONO_DEBUG=no-gdb-backtrace
    log=$(mktemp)
    for run in 1 2; do
      stubs/SqlServer/start-db.sh --fresh AspEmplo_test
      rc=0
      xvfb-run -a dotnet test tests/HR.Tests.vbproj --no-build -nologo --blame-hang-timeout 5min --blame-hang-dump-type none 2>&1 | tee "$log" || rc=$?
      grep -q "Test Run Aborted" "$log" || break
    done
    exit $rc ;;
  hr)
    build HR/src/HR.vbproj
    build stubs/Scanner/Scanner.vbproj
    stubs/SqlServer/start-db.sh
    stubs/Printer/start-printer.sh
    mono bin/HR.exe ;;
  conn)
    build ConnectionStringDialogTest/src/ConnectionStringDialogTest.vbproj
    stubs/SqlServer/start-db.sh
    mono bin/ConnectionStringDialogTest.exe ;;
  *) echo "usage: $0 [test|hr|conn]"; exit 2 ;;
esac
