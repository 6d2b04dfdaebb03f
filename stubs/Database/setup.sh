#!/usr/bin/env bash
# Stand-in for the host's database server: installs PostgreSQL from Debian's packages where it
# is missing, starts it, and creates the database fennoren (user and password fennoren, on
# localhost) anew from schema.sql. Run as root.
set -euo pipefail
export PGOPTIONS="-c client_min_messages=warning"
here=$(cd "$(dirname "$0")" && pwd)
if ! dpkg -s postgresql >/dev/null 2>&1; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq postgresql >/dev/null
fi
version=$(ls /usr/lib/postgresql | sort -n | tail -n 1)
pg_lsclusters -h | grep -q "^$version main " || pg_createcluster "$version" main >/dev/null
if ! pg_lsclusters -h | grep -q "^$version main .* online"; then
    # A server killed with the machine leaves its socket's lock file, naming a PID that may live on.
    port=$(pg_lsclusters -h | awk -v v="$version" '$1 == v && $2 == "main" { print $3 }')
    rm -f "/var/run/postgresql/.s.PGSQL.$port.lock"
    pg_ctlcluster "$version" main start
fi
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
DROP DATABASE IF EXISTS fennoren;
DROP ROLE IF EXISTS fennoren;
CREATE ROLE fennoren LOGIN PASSWORD 'fennoren';
CREATE DATABASE fennoren OWNER fennoren;
SQL
PGPASSWORD=fennoren psql -q -v ON_ERROR_STOP=1 -h localhost -U fennoren -d fennoren -f "$here/schema.sql"
