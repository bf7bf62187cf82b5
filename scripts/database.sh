#!/usr/bin/env bash
# Starts the machine's PostgreSQL 15, creates the role and database that src/App.config names
# when they are missing, and loads src/Northwind.sql into it. Run as root.
set -e
cd "$(dirname "$0")/.."
pg_ctlcluster 15 main status >/dev/null || pg_ctlcluster 15 main start
as_postgres() { su postgres -c "psql -qtAc \"$1\""; }
[ "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'northwind'")" = 1 ] ||
    as_postgres "CREATE ROLE northwind LOGIN PASSWORD 'northwind'"
[ "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'northwind'")" = 1 ] ||
    as_postgres "CREATE DATABASE northwind OWNER northwind"
PGPASSWORD=northwind psql -q -v ON_ERROR_STOP=1 -h localhost -U northwind -d northwind -f src/Northwind.sql
