#!/bin/bash
# Stand-in for SQL Server: starts PostgreSQL (private cluster), creates AspEmplo from HR/db/AspEmplo.sql when
# missing, and starts the TDS stand-in on 127.0.0.1:1433. Safe to run again.
#   start-db.sh            start everything (nothing happens for parts already running)
#   start-db.sh --fresh [NAME]   also drop and recreate database NAME (default AspEmplo) from the schema
#   start-db.sh --stop     stop the stand-in and PostgreSQL
# Settings: HR_PGDATA (/tmp/hr-pg), HR_PGPORT (5433), HR_SQLPORT (1433), HR_SQLPASSWORD (HrSql2024)
set -e
HERE=$(cd "$(dirname "$0")" && pwd)
ROOT=$(cd "$HERE/../.." && pwd)
PGDATA=${HR_PGDATA:-/tmp/hr-pg}
PGPORT=${HR_PGPORT:-5433}
SQLPORT=${HR_SQLPORT:-1433}
SQLPASSWORD=${HR_SQLPASSWORD:-HrSql2024}
SCHEMA=${HR_SCHEMA:-$ROOT/HR/db/AspEmplo.sql}
BIN=$HERE/bin/standin
LOG=$PGDATA/standin.log
FRESH=""
if [ "$1" = "--fresh" ]; then FRESH=${2:-AspEmplo}; fi

if ! ls /usr/lib/postgresql/*/bin/initdb >/dev/null 2>&1; then
  apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq postgresql >/dev/null
fi
PGBIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)
aspg() { if [ "$(id -u)" = 0 ]; then su postgres -s /bin/bash -c "$*"; else bash -c "$*"; fi; }

if [ "$1" = "--stop" ]; then
  [ -f "$PGDATA/standin.pid" ] && kill "$(cat "$PGDATA/standin.pid")" 2>/dev/null || true
  rm -f "$PGDATA/standin.pid"
  aspg "$PGBIN/pg_ctl -D $PGDATA -m fast stop" >/dev/null 2>&1 || true
  exit 0
fi

if [ ! -f "$PGDATA/PG_VERSION" ]; then
  mkdir -p "$PGDATA"
  [ "$(id -u)" = 0 ] && chown postgres "$PGDATA"
  aspg "$PGBIN/initdb -D $PGDATA -U postgres -A trust -E UTF8 --locale=C.UTF-8" >/dev/null
fi
if ! aspg "$PGBIN/pg_ctl -D $PGDATA status" >/dev/null 2>&1; then
  aspg "$PGBIN/pg_ctl -D $PGDATA -l $PGDATA/postgres.log -w -o \"-p $PGPORT -k /tmp -c listen_addresses=127.0.0.1\" start" >/dev/null
fi

# build the stand-in when its sources are newer than the build
if [ ! -f "$BIN/SqlServerStandIn.dll" ] || [ -n "$(find "$HERE" -maxdepth 1 \( -name '*.vb' -o -name '*.vbproj' \) -newer "$BIN/SqlServerStandIn.dll")" ]; then
  ( cd "$HERE" && dotnet build -c Release -o "$BIN" -nologo -v q >/dev/null ) || { echo "stand-in build failed" >&2; exit 1; }
  RESTART=1
fi
PG="Host=127.0.0.1;Port=$PGPORT;Username=postgres"
INIT=$(dotnet "$BIN/SqlServerStandIn.dll" --pg "$PG" --init "$SCHEMA" --db "${FRESH:-AspEmplo}" ${FRESH:+--fresh}) || echo "warning: the schema had errors (see above)" >&2
[ -n "$INIT" ] && echo "$INIT"

running() { [ -f "$PGDATA/standin.pid" ] && kill -0 "$(cat "$PGDATA/standin.pid")" 2>/dev/null; }
if running && [ -n "$RESTART" ]; then
  OLD=$(cat "$PGDATA/standin.pid"); kill "$OLD"
  for i in $(seq 1 50); do kill -0 "$OLD" 2>/dev/null || break; sleep 0.1; done
fi
if ! running; then
  setsid nohup dotnet "$BIN/SqlServerStandIn.dll" --port "$SQLPORT" --pg "$PG" --user sa --password "$SQLPASSWORD" >>"$LOG" 2>&1 </dev/null &
  echo $! >"$PGDATA/standin.pid"
fi
for i in $(seq 1 100); do
  if (exec 3<>/dev/tcp/127.0.0.1/$SQLPORT) 2>/dev/null; then
    echo "SQL Server stand-in ready: Data Source=127.0.0.1,$SQLPORT;Initial Catalog=AspEmplo;User ID=sa;Password=$SQLPASSWORD"
    exit 0
  fi
  sleep 0.1
done
echo "stand-in did not start; see $LOG" >&2
exit 1
