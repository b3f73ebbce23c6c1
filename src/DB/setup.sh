#!/usr/bin/env bash
# Starts this machine's PostgreSQL cluster (the stand-in for the Oracle database) and
# creates the h1208sa database with its tables and seed data from H1208SA.sql, once: a later
# start keeps what was entered.
set -e
here=$(cd "$(dirname "$0")" && pwd)
ver=$(ls /usr/lib/postgresql | sort -n | tail -1)
pg_ctlcluster "$ver" main status >/dev/null 2>&1 || pg_ctlcluster "$ver" main start
for i in $(seq 30); do su postgres -c "psql -qtAc 'select 1'" >/dev/null 2>&1 && break; sleep 1; done
su postgres -c "psql -qtAc \"select 1 from pg_roles where rolname='h1208sa'\"" | grep -q 1 ||
  su postgres -c "psql -qc \"create role h1208sa login password 'h1208sa'\""
su postgres -c "psql -qtAc \"select 1 from pg_database where datname='h1208sa'\"" | grep -q 1 ||
  su postgres -c "createdb -O h1208sa -E UTF8 -T template0 h1208sa"
export PGPASSWORD=h1208sa
psql -qtA -h localhost -U h1208sa -d h1208sa -c "select to_regclass('m_siire')" | grep -q m_siire ||
  psql -q -h localhost -U h1208sa -d h1208sa -v ON_ERROR_STOP=1 -f "$here/H1208SA.sql" >/dev/null
