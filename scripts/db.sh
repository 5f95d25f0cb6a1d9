#!/bin/bash
# Starts a private PostgreSQL on 127.0.0.1:55432 (the port of src/web.config), or keeps the one
# already running, and loads db/schema.sql and db/data.sql into a new "shopaid" database.
set -e
ROOT=$(cd "$(dirname "$0")/.." && pwd)
PGDATA_DIR=${FENNOREN_PGDATA:-/tmp/fennoren-pg}
PORT=55432
BIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)
as_postgres() { if [ "$(id -u)" = 0 ]; then su postgres -c "$1"; else sh -c "$1"; fi; }
if [ ! -f "$PGDATA_DIR/PG_VERSION" ]; then
    mkdir -p "$PGDATA_DIR"
    [ "$(id -u)" = 0 ] && chown postgres "$PGDATA_DIR"
    as_postgres "$BIN/initdb -D $PGDATA_DIR -U postgres --auth=trust" >/dev/null
fi
if ! as_postgres "$BIN/pg_ctl -D $PGDATA_DIR status" >/dev/null 2>&1; then
    as_postgres "$BIN/pg_ctl -D $PGDATA_DIR -o '-p $PORT -k $PGDATA_DIR -c listen_addresses=127.0.0.1' -l $PGDATA_DIR/log -w start" >/dev/null
fi
PGOPTIONS="-c client_min_messages=warning" psql -h 127.0.0.1 -p $PORT -U postgres -q -c "DROP DATABASE IF EXISTS shopaid WITH (FORCE)" -c "CREATE DATABASE shopaid"
psql -h 127.0.0.1 -p $PORT -U postgres -d shopaid -q -v ON_ERROR_STOP=1 -f "$ROOT/db/schema.sql" -f "$ROOT/db/data.sql"
