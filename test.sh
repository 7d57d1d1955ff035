#!/usr/bin/env bash
# Installs what is missing (mono-complete, PostgreSQL), starts PostgreSQL, loads src/Schema.sql into a new
# database "shopaid" (role shopaid, password shopaid, on 127.0.0.1), then builds and runs the tests.
set -euo pipefail
cd "$(dirname "$0")"

missing=()
for package in mono-complete postgresql; do
    dpkg -s "$package" >/dev/null 2>&1 || missing+=("$package")
done
if [ ${#missing[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${missing[@]}"
fi

version=$(ls /etc/postgresql | sort -n | tail -n 1)
pg_ctlcluster "$version" main status >/dev/null 2>&1 || pg_ctlcluster "$version" main start
runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 <<'SQL'
DROP DATABASE IF EXISTS shopaid;
DO $$ BEGIN
    IF NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'shopaid') THEN
        CREATE ROLE shopaid LOGIN PASSWORD 'shopaid';
    END IF;
END $$;
CREATE DATABASE shopaid OWNER shopaid;
SQL
PGPASSWORD=shopaid psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U shopaid -d shopaid -f src/Schema.sql

dotnet test tests/FennorenTITransaction.Tests.vbproj
