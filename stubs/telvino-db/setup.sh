#!/usr/bin/env bash
# Sets up the Telvino database stand-in on this machine: installs PostgreSQL if it is missing,
# starts its cluster, creates the role and database telvino (password telvino) and loads
# telvino.sql. Each step is safe to repeat.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
if ! ls /usr/lib/postgresql/*/bin/postgres >/dev/null 2>&1 || ! command -v pg_ctlcluster >/dev/null; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y postgresql
fi
pg_lsclusters -h | while read -r version cluster _ status _; do
  [ "$status" = online ] || pg_ctlcluster "$version" "$cluster" start
done
admin() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -qtA -c "$1"; }
[ "$(admin "SELECT 1 FROM pg_roles WHERE rolname = 'telvino'")" = 1 ] || admin "CREATE ROLE telvino LOGIN PASSWORD 'telvino'"
[ "$(admin "SELECT 1 FROM pg_database WHERE datname = 'telvino'")" = 1 ] || admin "CREATE DATABASE telvino OWNER telvino"
PGPASSWORD=telvino psql -h 127.0.0.1 -U telvino -d telvino -v ON_ERROR_STOP=1 -q -f "$here/telvino.sql"
