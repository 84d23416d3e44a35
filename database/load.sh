#!/usr/bin/env bash
# Creates the garsaza database on the local PostgreSQL 15 cluster and loads it: tables, the
# stand-in of the tax authority's certifier (stubs/FEL), views, functions (the stored
# procedures) and the starting rows. Safe to run again: it drops and recreates the database.
# Role garsaza / password garsaza (superuser), database garsaza, 127.0.0.1:5432.
# Run it as root or as the postgres user. Restart the SQL Server stand-in afterwards, since
# the database it connected to is replaced.
set -euo pipefail

here="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
root="$(cd "$here/.." && pwd)"

DB_NAME=${GARSAZA_DB:-garsaza}
DB_USER=garsaza
DB_PASS=garsaza
DB_HOST=127.0.0.1
DB_PORT=5432

# PostgreSQL 15 itself, when the machine lacks it.
if ! command -v pg_ctlcluster >/dev/null 2>&1 || [ ! -x /usr/lib/postgresql/15/bin/postgres ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y postgresql-15
fi
cluster_status="$(pg_lsclusters -h 2>/dev/null | awk '$1 == "15" && $2 == "main" {print $4}')"
if [ -z "$cluster_status" ]; then
    pg_createcluster 15 main
    cluster_status=down
fi
if [ "$cluster_status" != online ]; then
    pg_ctlcluster 15 main start
fi

# Runs psql as the postgres superuser over the local socket.
as_postgres() {
    if [ "$(id -un)" = "postgres" ]; then
        psql -X -q -v ON_ERROR_STOP=1 -p "$DB_PORT" "$@"
    else
        runuser -u postgres -- psql -X -q -v ON_ERROR_STOP=1 -p "$DB_PORT" "$@"
    fi
}

for _ in $(seq 1 30); do
    as_postgres -d postgres -c 'SELECT 1' >/dev/null 2>&1 && break
    sleep 1
done

as_postgres -d postgres <<SQL
DO \$\$
BEGIN
    IF NOT EXISTS (SELECT 1 FROM pg_roles WHERE rolname = '$DB_USER') THEN
        CREATE ROLE $DB_USER LOGIN SUPERUSER PASSWORD '$DB_PASS';
    ELSE
        ALTER ROLE $DB_USER LOGIN SUPERUSER PASSWORD '$DB_PASS';
    END IF;
END
\$\$;
DROP DATABASE IF EXISTS $DB_NAME WITH (FORCE);
CREATE DATABASE $DB_NAME OWNER $DB_USER ENCODING 'UTF8' TEMPLATE template0;
SQL

export PGPASSWORD="$DB_PASS"
load() {
    echo "loading $1"
    psql -X -q -v ON_ERROR_STOP=1 -1 -h "$DB_HOST" -p "$DB_PORT" -U "$DB_USER" -d "$DB_NAME" -f "$1" >/dev/null
}

load "$here/01_tables.sql"
load "$root/stubs/FEL/fel_certificador.sql"
load "$here/02_views.sql"
load "$here/03_functions.sql"
load "$here/04_seed.sql"
echo "database $DB_NAME loaded"
