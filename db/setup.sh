#!/bin/bash
# Starts PostgreSQL and loads the sample AdventureWorks database (src/AdventureWorks.sql). Run as root; it can be run again.
set -euo pipefail
cd "$(dirname "$0")/.."

if ! command -v pg_lsclusters > /dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y postgresql
fi

read -r version cluster port status _ < <(pg_lsclusters --no-header | head -n 1)
if [ "$status" != "online" ]; then
    # A socket lock left by a server that is gone blocks the start once its PID is reused.
    rm -f "/var/run/postgresql/.s.PGSQL.$port.lock"
    pg_ctlcluster "$version" "$cluster" start
fi
for _ in $(seq 30); do
    pg_isready -q -p "$port" && break
    sleep 1
done

sql() { runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 -p "$port" "$@"; }
sql -c "ALTER ROLE postgres PASSWORD 'postgres'"
sql -c 'DROP DATABASE IF EXISTS "AdventureWorks" WITH (FORCE)'
sql -c 'CREATE DATABASE "AdventureWorks"'
sql -d AdventureWorks < src/AdventureWorks.sql
