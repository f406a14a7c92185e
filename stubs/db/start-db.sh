#!/bin/bash
# Stand-in for the Fendaren server's database (the real one can't be had): starts Debian's
# PostgreSQL 15 on loopback (port 5432), makes role and database fendaren (password fendaren)
# and loads schema.sql and seed.sql afresh. Run it as root or as postgres; it can be run again.
set -euo pipefail
cd "$(dirname "$0")"
DB=fendaren ROLE=fendaren PASS=fendaren VER=15 CLUSTER=main

as_postgres() {
    if [ "$(id -un)" = postgres ]; then (cd / && "$@"); else (cd / && runuser -u postgres -- "$@"); fi
}

if ! pg_lsclusters -h "$VER" "$CLUSTER" 2>/dev/null | grep -q .; then
    pg_createcluster "$VER" "$CLUSTER"
fi
if ! pg_lsclusters -h "$VER" "$CLUSTER" | grep -q online; then
    pg_ctlcluster "$VER" "$CLUSTER" start
fi
for _ in $(seq 30); do as_postgres pg_isready -q && break; sleep 1; done

psql_pg() { as_postgres psql -X -w -q -v ON_ERROR_STOP=1 "$@"; }
if [ -z "$(psql_pg -tAc "SELECT 1 FROM pg_roles WHERE rolname = '$ROLE'")" ]; then
    psql_pg -c "CREATE ROLE $ROLE LOGIN PASSWORD '$PASS'"
fi
if [ -z "$(psql_pg -tAc "SELECT 1 FROM pg_database WHERE datname = '$DB'")" ]; then
    psql_pg -c "CREATE DATABASE $DB OWNER $ROLE"
fi
# GetMonthMaxDate sends a Date as Mono writes it (MM/dd/yyyy), GetMaxDate sends dd-MMM-yy
psql_pg -c "ALTER DATABASE $DB SET DateStyle = 'ISO, MDY'"
{ echo "SET ROLE $ROLE; SET client_min_messages = warning;"; cat schema.sql seed.sql; } | psql_pg -d "$DB"
echo "PostgreSQL $VER on 127.0.0.1:5432: database $DB loaded (role $ROLE)"
