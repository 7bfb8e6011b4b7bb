#!/bin/sh
# Starts PostgreSQL, creates the samm database with src/_columnas.sql once, then runs the command given.
set -e
cd "$(dirname "$0")"
service postgresql start >/dev/null
runuser -u postgres -- psql -qc "ALTER USER postgres PASSWORD 'samm'"
runuser -u postgres -- createdb samm 2>/dev/null && runuser -u postgres -- psql -q samm <src/_columnas.sql
export SAMM_CONEXION="Host=localhost;Username=postgres;Password=samm;Database=samm"
exec "$@"
