#!/bin/bash
# Starts the PostgreSQL server if it is down, then creates the role rubrica, the database
# (rubrica, or the name given) and its schema (src/Rubrica.sql) where they are missing.
set -e
db=${1:-rubrica}
schema=$(cd "$(dirname "$0")" && pwd)/src/Rubrica.sql
cd /
pg_isready -q || pg_ctlcluster 15 main start
until pg_isready -q; do sleep 1; done
sql() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -qtAc "$1"; }
[ "$(sql "SELECT 1 FROM pg_roles WHERE rolname = 'rubrica'")" ] || sql "CREATE ROLE rubrica LOGIN PASSWORD 'rubrica'"
if [ -z "$(sql "SELECT 1 FROM pg_database WHERE datname = '$db'")" ]; then
    sql "CREATE DATABASE \"$db\" OWNER rubrica"
    PGPASSWORD=rubrica psql -h localhost -U rubrica -d "$db" -v ON_ERROR_STOP=1 -q -f "$schema"
fi
