#!/usr/bin/env bash
# Starts PostgreSQL 15 and MariaDB on this machine and (re)creates SIPINTER's databases:
# PostgreSQL database sipinter, or the one named as the first argument (role sipinter/sipinter) from db/sipinter.sql, and the MariaDB
# attendance databases and account from db/presensi.sql. Run as root on Debian 12; idempotent.
set -euo pipefail
cd "$(dirname "$0")/.."
DB=${1:-sipinter}

# PostgreSQL 15, cluster "main" on 127.0.0.1:5432
if ! pg_lsclusters -h | awk '$1 == "15" && $2 == "main"' | grep -q .; then
    pg_createcluster 15 main
fi
if ! pg_lsclusters -h | awk '$1 == "15" && $2 == "main" && $4 == "online"' | grep -q .; then
    pg_ctlcluster 15 main start
fi
for _ in $(seq 60); do pg_isready -q -h 127.0.0.1 -p 5432 && break; sleep 1; done
pg_isready -h 127.0.0.1 -p 5432

PGOPTIONS="-c client_min_messages=warning" runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 -p 5432 -d postgres <<SQL
DROP DATABASE IF EXISTS $DB WITH (FORCE);
DO \$\$ BEGIN IF NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'sipinter') THEN CREATE ROLE sipinter LOGIN PASSWORD 'sipinter'; END IF; END \$\$;
CREATE DATABASE $DB OWNER sipinter ENCODING 'UTF8' TEMPLATE template0;
ALTER DATABASE $DB SET standard_conforming_strings = off;
ALTER DATABASE $DB SET escape_string_warning = off;
ALTER DATABASE $DB SET datestyle = 'ISO, YMD';
SQL
PGPASSWORD=sipinter psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -p 5432 -U sipinter -d "$DB" -f db/sipinter.sql

# MariaDB on 127.0.0.1:3306
if ! mariadb-admin ping --silent >/dev/null 2>&1; then
    service mariadb start || (mysqld_safe >/dev/null 2>&1 &)
fi
for _ in $(seq 60); do mariadb-admin ping --silent >/dev/null 2>&1 && break; sleep 1; done
mariadb-admin ping
mariadb < db/presensi.sql

echo "setup.sh: PostgreSQL $DB and MariaDB daerah_absensi/kabupaten_absensi are ready"
