#!/bin/bash
# Starts the database side of the program, idempotently:
#   1. a PostgreSQL 15 cluster of its own (data dir $PGDATA_DIR, port $PGPORT, trust auth on 127.0.0.1),
#   2. the SQL Server stand-in (stubs/SqlServer) on 127.0.0.1:1433, in the background (pid/log under $STATE_DIR),
#   3. db/schema.sql, loaded through the stand-in into the databases the program uses ($DATABASES);
#      a database is rebuilt only when schema.sql changed, or always with DB_RESET=1.
set -euo pipefail
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
PGDATA_DIR="${PGDATA_DIR:-/tmp/telrarel-pg}"
PGPORT="${PGPORT:-5433}"
STATE_DIR="${STATE_DIR:-/tmp/telrarel-sqlserver}"
DATABASES="${DATABASES:-華山彩印 崇源彩印}"
mkdir -p "$STATE_DIR"
# one db-up at a time (tests and people may call it together)
exec 9>"$STATE_DIR/db-up.lock"
flock 9

PGBIN="$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)"
as_pg() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }

# 1. PostgreSQL
if ! as_pg "$PGBIN/pg_isready" -q -h 127.0.0.1 -p "$PGPORT"; then
  if [ ! -f "$PGDATA_DIR/PG_VERSION" ]; then
    mkdir -p "$PGDATA_DIR"
    [ "$(id -u)" = 0 ] && chown postgres:postgres "$PGDATA_DIR"
    as_pg "$PGBIN/initdb" -D "$PGDATA_DIR" -U postgres -A trust -E UTF8 --locale=C.UTF-8 >"$STATE_DIR/initdb.log"
  fi
  as_pg "$PGBIN/pg_ctl" -D "$PGDATA_DIR" -l "$PGDATA_DIR/server.log" -w \
    -o "-p $PGPORT -c listen_addresses=127.0.0.1 -c unix_socket_directories=$PGDATA_DIR -c fsync=off" start >/dev/null 9>&-
fi

# 2. the SQL Server stand-in
PROJ="$ROOT/stubs/SqlServer/SqlServer.vbproj"
OUT="$ROOT/stubs/SqlServer/bin/Release/net10.0"
dotnet build "$PROJ" -c Release -nologo -v q >"$STATE_DIR/build.log" 2>&1 || { cat "$STATE_DIR/build.log"; exit 1; }
STAMP="$(sha256sum "$OUT/SqlServer.dll" | cut -c1-64)"
PGCS="Host=127.0.0.1;Port=$PGPORT;Username=postgres"
running() { [ -f "$STATE_DIR/sqlserver.pid" ] && grep -qs SqlServer.dll "/proc/$(cat "$STATE_DIR/sqlserver.pid")/cmdline"; }
listening() { (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; }
if running && [ "$(cat "$STATE_DIR/sqlserver.stamp" 2>/dev/null)" != "$STAMP" ]; then
  old="$(cat "$STATE_DIR/sqlserver.pid")"; kill "$old"
  for _ in $(seq 1 50); do kill -0 "$old" 2>/dev/null || break; sleep 0.1; done
fi
if ! running; then
  nohup dotnet "$OUT/SqlServer.dll" --port 1433 --pg "$PGCS" >"$STATE_DIR/sqlserver.log" 2>&1 9>&- &
  echo $! >"$STATE_DIR/sqlserver.pid"
  echo "$STAMP" >"$STATE_DIR/sqlserver.stamp"
fi
for _ in $(seq 1 150); do
  listening && break
  running || { cat "$STATE_DIR/sqlserver.log"; echo "SQL Server stand-in did not start" >&2; exit 1; }
  sleep 0.2
done
listening || { cat "$STATE_DIR/sqlserver.log"; echo "SQL Server stand-in does not listen on 127.0.0.1:1433" >&2; exit 1; }

# 3. the schema (reloaded only when db/schema.sql changed)
if [ -f "$ROOT/db/schema.sql" ]; then
  args=()
  for d in $DATABASES; do args+=(--database "$d"); done
  # DB_RESET=1 rebuilds the databases even when the schema is unchanged (an empty, known state, e.g. for CI)
  [ "${DB_RESET:-0}" = 1 ] && args+=(--reset)
  dotnet "$OUT/SqlServer.dll" --pg "$PGCS" --load "$ROOT/db/schema.sql" "${args[@]}"
fi
echo "SQL Server stand-in ready on 127.0.0.1:1433 (log: $STATE_DIR/sqlserver.log)"
