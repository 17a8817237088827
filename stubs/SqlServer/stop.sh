#!/bin/bash
# stop.sh: stops what start.sh started for the SQL Server stand-in (stubs/SqlServer): the TDS server and the local
# PostgreSQL cluster, each by the pid start.sh recorded. The cluster's data stays for the next start.
ROOT=${DORDAFEN_PG_ROOT:-/tmp/dordafen-pg}
PGBIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)
if [ -f "$ROOT/sqlserver.pid" ]; then
  PID=$(cat "$ROOT/sqlserver.pid")
  if kill -0 "$PID" 2>/dev/null && grep -q SqlServer.dll "/proc/$PID/cmdline" 2>/dev/null; then kill "$PID"; fi
  rm -f "$ROOT/sqlserver.pid"
fi
if [ -f "$ROOT/pg.pid" ]; then
  if [ "$(head -1 "$ROOT/data/postmaster.pid" 2>/dev/null)" = "$(cat "$ROOT/pg.pid")" ]; then
    runuser -u postgres -- "$PGBIN/pg_ctl" -D "$ROOT/data" -m fast -w stop >/dev/null
  fi
  rm -f "$ROOT/pg.pid"
fi
