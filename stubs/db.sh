#!/bin/bash
# The database for File > Save, the PC look-ups and Poll > by Age: PostgreSQL from Debian's packages,
# reached through unixODBC and the PostgreSQL Unicode ODBC driver. Installs what is missing, keeps a
# cluster in DATADIR (argument 1, default /var/tmp/bravono-pg), starts it as the postgres user on
# 127.0.0.1 only, port $BRAVONO_PGPORT (default 5499), creates the database bravono and loads
# src/schema.sql (again whenever that file changed). Idempotent. Prints the connection string to set
# in Setup > Configure (provider System.Data.Odbc).
set -e
DATADIR=${1:-/var/tmp/bravono-pg}
PORT=${BRAVONO_PGPORT:-5499}
SCHEMA=$(cd "$(dirname "$0")/.." && pwd)/src/schema.sql
cd /

if ! ls /usr/lib/postgresql/*/bin/initdb >/dev/null 2>&1 || ! dpkg -s odbc-postgresql unixodbc >/dev/null 2>&1; then
    apt-get install -y --no-install-recommends postgresql unixodbc odbc-postgresql >/dev/null
fi
BIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)
pg() { runuser -u postgres -- "$BIN/$@"; }

if [ ! -f "$DATADIR/PG_VERSION" ]; then
    mkdir -p "$DATADIR"
    chown postgres:postgres "$DATADIR"
    chmod 700 "$DATADIR"
    pg initdb -D "$DATADIR" -U postgres --auth=trust -E UTF8 >/dev/null
fi
if ! pg pg_ctl -D "$DATADIR" status >/dev/null 2>&1; then
    pg pg_ctl -D "$DATADIR" -l "$DATADIR/server.log" -w \
        -o "-p $PORT -k $DATADIR -c listen_addresses=127.0.0.1" start >/dev/null
fi

psql() { runuser -u postgres -- "$BIN/psql" -h 127.0.0.1 -p "$PORT" -U postgres -v ON_ERROR_STOP=1 -qtA "$@"; }
if [ "$(psql -d postgres -c "select 1 from pg_database where datname='bravono'")" != 1 ]; then
    psql -d postgres -c "create database bravono"
fi
if ! cmp -s "$SCHEMA" "$DATADIR/schema.sql"; then
    psql -d bravono -c "drop schema public cascade; create schema public" 2>/dev/null
    psql -d bravono < "$SCHEMA"
    cp "$SCHEMA" "$DATADIR/schema.sql"
fi
echo "Driver={PostgreSQL Unicode};Server=127.0.0.1;Port=$PORT;Database=bravono;Uid=postgres;BoolsAsChar=0"
