#!/usr/bin/env bash
# Stand-in for the application's database server: starts a throwaway PostgreSQL cluster on 127.0.0.1,
# port 54329 (the port of the web.config files), and loads schema.sql; with --sample, sample.sql too.
# A cluster that an earlier run left is stopped and replaced.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dir=${TMPDIR:-/tmp}/shopaid-db
port=54329
bin=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -n 1)
if [ -f "$dir/postmaster.pid" ]; then
    runuser -u postgres -- "$bin/pg_ctl" -D "$dir" -m immediate stop > /dev/null || true
fi
rm -rf "$dir"
mkdir -p "$dir"
chown postgres "$dir"
runuser -u postgres -- "$bin/initdb" -D "$dir" -A trust -U postgres > /dev/null
runuser -u postgres -- "$bin/pg_ctl" -D "$dir" -o "-p $port -k $dir -c listen_addresses=127.0.0.1" -l "$dir/log" -w start > /dev/null
psql="psql -h 127.0.0.1 -p $port -U postgres -q -v ON_ERROR_STOP=1"
$psql -f "$here/schema.sql"
if [ "${1:-}" = "--sample" ]; then
    $psql -f "$here/sample.sql"
fi
echo "PostgreSQL on 127.0.0.1:$port"
