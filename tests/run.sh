#!/usr/bin/env bash
# Builds the library and runs its tests against a new test database on this machine's PostgreSQL.
set -euo pipefail
cd "$(dirname "$0")/.."
# A server killed without shutting down leaves its pid and socket lock files; while none answers, they are stale.
pg_isready -q || { rm -f /var/run/postgresql/.s.PGSQL.5432.lock; pg_ctlcluster 15 main start; }
as_postgres() { runuser -u postgres -- psql -qtAX -v ON_ERROR_STOP=1 "$@"; }
[ "$(as_postgres -c "SELECT 1 FROM pg_roles WHERE rolname = 'shopaid'")" = 1 ] ||
  as_postgres -c "CREATE ROLE shopaid LOGIN PASSWORD 'shopaid'"
as_postgres -c "DROP DATABASE IF EXISTS shopaid_test" -c "CREATE DATABASE shopaid_test OWNER shopaid"
export SHOPAID_CONNECTION="Host=localhost;Database=shopaid_test;Username=shopaid;Password=shopaid"
PGPASSWORD=shopaid psql -h localhost -U shopaid -d shopaid_test -qX -v ON_ERROR_STOP=1 \
  -f src/Shopaid.sql -f tests/FennorenPOTransaction.Tests/TestData.sql
dotnet test tests/FennorenPOTransaction.Tests
