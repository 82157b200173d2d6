#!/bin/bash
# Stand-in for the CRM 4.0 server's SQL Server database (it can't be had here): starts PostgreSQL and
# makes the database crm with its user crm (password crm), which the CRM stand-in reads and writes.
set -e
service postgresql start >/dev/null
cd /tmp
runuser -u postgres -- psql -qtAc "select 1 from pg_roles where rolname='crm'" | grep -q 1 ||
  runuser -u postgres -- psql -qc "create role crm login password 'crm'"
runuser -u postgres -- psql -qtAc "select 1 from pg_database where datname='crm'" | grep -q 1 ||
  runuser -u postgres -- createdb -O crm crm
