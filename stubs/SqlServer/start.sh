#!/bin/bash
# start.sh: starts the SQL Server stand-in (stubs/SqlServer): a local PostgreSQL cluster (127.0.0.1 only) and the
# TDS server on 127.0.0.1:1433, and creates the company database from the schema script where it does not exist.
# Installs nothing (the caller runs apt-get install postgresql; dotnet SDK 10 is on the machine). Idempotent.
# stop.sh stops only what this script started. Settings (env): DORDAFEN_PG_ROOT (default /tmp/dordafen-pg),
# DORDAFEN_PG_PORT (5432, or the next free port), DORDAFEN_TDS_PORT (1433), DORDAFEN_DB (DordaFenDB),
# DORDAFEN_SCHEMA (001_DordaFen/src/Database/DordaFenDB.sql).
set -e
HERE=$(cd "$(dirname "$0")" && pwd)
ROOT=${DORDAFEN_PG_ROOT:-/tmp/dordafen-pg}
TDSPORT=${DORDAFEN_TDS_PORT:-1433}
DB=${DORDAFEN_DB:-DordaFenDB}
SCHEMA=${DORDAFEN_SCHEMA:-$HERE/../../001_DordaFen/src/Database/DordaFenDB.sql}
PGBIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)
PGDATA=$ROOT/data
as_pg() { runuser -u postgres -- "$@"; }
port_open() { (exec 3<>/dev/tcp/127.0.0.1/$1) 2>/dev/null; }

mkdir -p "$ROOT"
chown postgres "$ROOT"
if [ ! -s "$PGDATA/PG_VERSION" ]; then
  as_pg "$PGBIN/initdb" -D "$PGDATA" -U postgres --auth=trust -E UTF8 --locale=C.UTF-8 >"$ROOT/initdb.log"
fi
if ! as_pg "$PGBIN/pg_ctl" -D "$PGDATA" status >/dev/null 2>&1; then
  PGPORT=${DORDAFEN_PG_PORT:-5432}
  while port_open "$PGPORT"; do PGPORT=$((PGPORT + 1)); done
  as_pg "$PGBIN/pg_ctl" -D "$PGDATA" -l "$ROOT/postgres.log" -w \
    -o "-c listen_addresses=127.0.0.1 -c max_connections=500 -p $PGPORT -k $ROOT" start >/dev/null
  echo "$PGPORT" >"$ROOT/pg.port"
  head -1 "$PGDATA/postmaster.pid" >"$ROOT/pg.pid"
fi
PGPORT=$(cat "$ROOT/pg.port")
PGCS="Host=127.0.0.1;Port=$PGPORT;Username=postgres"

dotnet build -c Release "$HERE/SqlServer.vbproj" >"$ROOT/build.log" 2>&1 || { tail -20 "$ROOT/build.log"; exit 1; }
DLL=$HERE/bin/Release/net10.0/SqlServer.dll

if [ -f "$SCHEMA" ]; then
  dotnet "$DLL" --pg "$PGCS" --create-db "$DB" --schema "$SCHEMA"
else
  echo "start.sh: schema script $SCHEMA not found; database $DB not created" >&2
fi

if [ -f "$ROOT/sqlserver.pid" ] && kill -0 "$(cat "$ROOT/sqlserver.pid")" 2>/dev/null; then
  echo "SQL Server stand-in already running (pid $(cat "$ROOT/sqlserver.pid"))"
  exit 0
fi
if port_open "$TDSPORT"; then echo "start.sh: port $TDSPORT is taken by another program" >&2; exit 1; fi
nohup dotnet "$DLL" --port "$TDSPORT" --pg "$PGCS" >"$ROOT/sqlserver.log" 2>&1 &
echo $! >"$ROOT/sqlserver.pid"
for i in $(seq 1 100); do
  port_open "$TDSPORT" && { echo "SQL Server stand-in on 127.0.0.1:$TDSPORT (PostgreSQL on 127.0.0.1:$PGPORT, log $ROOT/sqlserver.log)"; exit 0; }
  kill -0 "$(cat "$ROOT/sqlserver.pid")" 2>/dev/null || break
  sleep 0.2
done
echo "start.sh: the stand-in did not come up; see $ROOT/sqlserver.log" >&2
tail -20 "$ROOT/sqlserver.log" >&2
exit 1
