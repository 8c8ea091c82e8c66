#!/bin/bash
# Starts the database side of the program, idempotently:
#   1. a PostgreSQL 15 cluster of its own (data dir $PGDATA_DIR, port $PGPORT, trust auth on 127.0.0.1),
#   2. the SQL Server stand-in (stubs/SqlServer) on 127.0.0.1:1433, in the background (pid/log under $STATE_DIR),
#   3. db/schema.sql, loaded through the stand-in into the databases the program uses.
set -euo pipefail
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
PGDATA_DIR="${PGDATA_DIR:-/tmp/telrarel-pg}"
PGPORT="${PGPORT:-5432}"
STATE_DIR="${STATE_DIR:-/tmp/telrarel-sqlserver}"
DATABASES="${DATABASES:-華山彩印 崇源彩印}"
mkdir -p "$STATE_DIR"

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
    -o "-p $PGPORT -c listen_addresses=127.0.0.1 -c unix_socket_directories=$PGDATA_DIR -c fsync=off" start >/dev/null
fi
