#!/bin/bash
# Sets up the external ODBC system of the jobs and tests, on a Debian machine, as root:
# starts PostgreSQL, creates the database and user, and writes the DSN (unixODBC, psqlODBC's
# "PostgreSQL Unicode" driver from /etc/odbcinst.ini) to /etc/odbc.ini. Safe to run again.
# Packages: postgresql unixodbc odbc-postgresql
set -e
DSN=${ODBC_DSN:-IntegrationSuite}
DB=${ODBC_DB:-integration}
DBUSER=${ODBC_USER:-integration}
DBPWD=${ODBC_PWD:-integration}

pg_lsclusters -h | while read -r ver name rest; do
    pg_ctlcluster "$ver" "$name" start >/dev/null 2>&1 || true
done
PORT=$(pg_lsclusters -h | awk 'NR==1 {print $3}')

psql_admin() { runuser -u postgres -- psql -p "$PORT" -v ON_ERROR_STOP=1 -qAt "$@"; }
if [ -z "$(psql_admin -c "SELECT 1 FROM pg_roles WHERE rolname = '$DBUSER'")" ]; then
    psql_admin -c "CREATE USER \"$DBUSER\" PASSWORD '$DBPWD'"
fi
if [ -z "$(psql_admin -c "SELECT 1 FROM pg_database WHERE datname = '$DB'")" ]; then
    psql_admin -c "CREATE DATABASE \"$DB\" OWNER \"$DBUSER\""
fi

if ! grep -q "^\[$DSN\]" /etc/odbc.ini 2>/dev/null; then
    cat >> /etc/odbc.ini <<INI
[$DSN]
Description=PostgreSQL database of the integration suite
Driver=PostgreSQL Unicode
Servername=127.0.0.1
Port=$PORT
Database=$DB
INI
fi
echo "DSN $DSN: database $DB on 127.0.0.1:$PORT, user $DBUSER"
