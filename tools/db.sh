#!/bin/bash
# Throwaway PostgreSQL cluster for the start and the tests: database sytavan with src/PARSTAG.sql.
# Prints the connection string. "tools/db.sh stop" stops the cluster and removes it.
set -e
PORT=${PGPORT:-54329}
DIR=${TMPDIR:-/tmp}/sytavan-pg-$PORT
PG="runuser -u postgres --"
PSQL="psql -h 127.0.0.1 -p $PORT -U postgres -X -q -v ON_ERROR_STOP=1"

if [ "$1" = stop ]; then
  [ -d "$DIR" ] && $PG pg_ctl stop -s -D "$DIR" -m fast || true
  rm -rf "$DIR"
  exit 0
fi

if ! $PG pg_ctl status -D "$DIR" >/dev/null 2>&1; then
  if [ ! -f "$DIR/PG_VERSION" ]; then
    mkdir -p "$DIR" && chown postgres "$DIR"
    $PG initdb -D "$DIR" -U postgres -A trust -E UTF8 --locale=C --no-sync >/dev/null
  fi
  $PG pg_ctl start -s -w -D "$DIR" -l "$DIR/log" -o "-h 127.0.0.1 -p $PORT -k $DIR -F" >/dev/null
fi

if [ -z "$($PSQL -d postgres -tAc "SELECT 1 FROM pg_database WHERE datname = 'sytavan'")" ]; then
  $PSQL -d postgres -c "CREATE DATABASE sytavan"
  $PSQL -d sytavan -f "$(dirname "$0")/../src/PARSTAG.sql"
fi

export SYTAVAN_DB="Host=127.0.0.1;Port=$PORT;Username=postgres;Database=sytavan"
echo "$SYTAVAN_DB"
