# Sourced by start.sh and test.sh: installs Mono and PostgreSQL where they are missing, starts the
# database server (and stops it when the calling script ends, if this started it), creates the role
# and database that example/web/web.config names, and loads db/schema.sql and db/sample.sql afresh.
missing=""
command -v mono >/dev/null || missing="$missing mono-complete"
command -v pg_lsclusters >/dev/null || missing="$missing postgresql"
if [ -n "$missing" ]; then
  { apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing; } >&2 || exit 1
fi
read -r pg_version pg_cluster _ pg_status _ < <(pg_lsclusters -h | head -n 1)
if [ "$pg_status" != online ]; then
  pg_ctlcluster "$pg_version" "$pg_cluster" start || exit 1
  trap 'pg_ctlcluster "$pg_version" "$pg_cluster" stop' EXIT
fi
runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 <<'SQL' || exit 1
SELECT 'CREATE ROLE shopaid LOGIN PASSWORD ''shopaid''' WHERE NOT EXISTS (SELECT FROM pg_roles WHERE rolname = 'shopaid')
\gexec
SELECT 'CREATE DATABASE shopaid OWNER shopaid' WHERE NOT EXISTS (SELECT FROM pg_database WHERE datname = 'shopaid')
\gexec
SQL
PGPASSWORD=shopaid psql -q -v ON_ERROR_STOP=1 -h localhost -U shopaid -d shopaid \
  -f "$(dirname "${BASH_SOURCE[0]}")/db/schema.sql" -f "$(dirname "${BASH_SOURCE[0]}")/db/sample.sql" || exit 1
