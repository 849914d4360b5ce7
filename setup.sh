#!/usr/bin/env bash
# Installs what the project needs from Debian (Mono, its FastCGI web host, nginx, PostgreSQL), starts PostgreSQL,
# creates the login role and database "shopaid" (password "shopaid") and loads db/ into it afresh.
set -euo pipefail
cd "$(dirname "$0")"
missing=""
for package in mono-devel mono-fastcgi-server4 nginx-light postgresql; do
    dpkg -s "$package" >/dev/null 2>&1 || missing="$missing $package"
done
if [ -n "$missing" ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing
fi
service postgresql start
runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 <<'SQL'
SELECT 'CREATE ROLE shopaid LOGIN PASSWORD ''shopaid''' WHERE NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'shopaid') \gexec
SELECT 'CREATE DATABASE shopaid OWNER shopaid' WHERE NOT EXISTS (SELECT FROM pg_database WHERE datname = 'shopaid') \gexec
SQL
PGPASSWORD=shopaid PGOPTIONS='-c client_min_messages=warning' \
    psql -h 127.0.0.1 -U shopaid -d shopaid -q -v ON_ERROR_STOP=1 -f db/schema.sql -f db/sample.sql
