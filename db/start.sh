#!/usr/bin/env bash
# Starts PostgreSQL on this machine, creates the role and the database that the connection strings
# name ("shopaid"), and loads the schema and any SQL files given as arguments. Run a second time, it
# still works.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
service postgresql start
until pg_isready -q -h localhost; do sleep 1; done
as_postgres() { su postgres -c "psql -v ON_ERROR_STOP=1 -q $*"; }
as_postgres "-tAc \"SELECT 1 FROM pg_roles WHERE rolname = 'shopaid'\"" | grep -q 1 ||
  as_postgres "-c \"CREATE ROLE shopaid LOGIN PASSWORD 'shopaid'\""
as_postgres "-tAc \"SELECT 1 FROM pg_database WHERE datname = 'shopaid'\"" | grep -q 1 ||
  as_postgres "-c \"CREATE DATABASE shopaid OWNER shopaid\""
for file in "$here/schema.sql" "$@"; do
  PGPASSWORD=shopaid PGOPTIONS="-c client_min_messages=warning" psql -v ON_ERROR_STOP=1 -q -h localhost -U shopaid -d shopaid -f "$file"
done
