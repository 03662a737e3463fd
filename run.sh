#!/usr/bin/env bash
# Sets up a Debian machine (as root), builds, and then either serves the page on
# http://127.0.0.1:8080/Alexandria.aspx (`bash run.sh start`) or runs all the tests (`bash run.sh test`).
set -euo pipefail
cd "$(dirname "$0")"
packages="mono-complete mono-fastcgi-server4 nginx-light postgresql"
if ! dpkg -s $packages >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y $packages
fi

service postgresql start
as_postgres() { runuser -u postgres -- psql -tAc "$1"; }
[ "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'fennoren'")" = 1 ] ||
    as_postgres "CREATE ROLE fennoren LOGIN PASSWORD 'fennoren'"
[ "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'fennoren'")" = 1 ] ||
    as_postgres "CREATE DATABASE fennoren OWNER fennoren"
PGPASSWORD=fennoren PGOPTIONS='-c client_min_messages=warning' \
    psql -h localhost -U fennoren -d fennoren -v ON_ERROR_STOP=1 -qf src/App_Data/Schema.sql

dotnet build src

fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 &
host=$!
nginx -p "$PWD" -c nginx.conf
trap 'nginx -p "$PWD" -c nginx.conf -s stop; kill $host' EXIT
for _ in $(seq 120); do
    curl -fs -o /dev/null http://127.0.0.1:8080/Alexandria.aspx && break
    sleep 1
done

case "${1:-start}" in
    start) echo "Serving http://127.0.0.1:8080/Alexandria.aspx"; wait $host ;;
    test) dotnet test tests ;;
esac
