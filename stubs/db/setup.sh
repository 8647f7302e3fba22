#!/bin/bash
# Sets up the PostgreSQL server that stands in for the company's Oracle database: starts the
# cluster if it is down, creates the role and database h0509ys anew, and loads db/schema.sql,
# the NVL/DECODE functions and the sample company.
set -e
here="$(cd "$(dirname "$0")" && pwd)"
ver="$(ls /etc/postgresql | sort -n | tail -1)"
if ! pg_ctlcluster "$ver" main status >/dev/null 2>&1; then
  pg_ctlcluster "$ver" main start
fi
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
drop database if exists h0509ys;
drop role if exists h0509ys;
create role h0509ys login password 'h0509ys';
create database h0509ys owner h0509ys encoding 'UTF8' template template0;
SQL
export PGPASSWORD=h0509ys
psql -q -v ON_ERROR_STOP=1 -h localhost -U h0509ys -d h0509ys \
  -f "$here/../../db/schema.sql" -f "$here/functions.sql" -f "$here/sample.sql"
echo "database h0509ys ready"
