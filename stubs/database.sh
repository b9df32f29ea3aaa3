#!/usr/bin/env bash
# Stand-in for SQL Server: a private MariaDB server, in SQL Server mode so that [bracketed] names work,
# listening on 127.0.0.1 at the port that src/App.config names, with the StrataFrameSample database and
# the schema of src/Customers.sql. Its data folder is .database/ in the checkout. Does nothing when the
# server is already up.
set -e
top=$(cd "$(dirname "$0")/.." && pwd)
port=$(grep -o 'Port=[0-9]*' "$top/src/App.config" | cut -d= -f2)
data=$top/.database
client="mariadb --no-defaults --protocol=tcp --host=127.0.0.1 --port=$port --user=root"
$client -e 'SELECT 1' >/dev/null 2>&1 && exit 0
if [ ! -d "$data/mysql" ]; then
    mariadb-install-db --no-defaults --datadir="$data" --user="$(id -un)" --auth-root-authentication-method=normal >/dev/null
fi
mariadbd --no-defaults --datadir="$data" --user="$(id -un)" --socket="$data/mariadb.sock" \
    --bind-address=127.0.0.1 --port="$port" --sql-mode=MSSQL >"$data/server.log" 2>&1 &
for _ in $(seq 60); do
    $client -e 'SELECT 1' >/dev/null 2>&1 && break
    sleep 1
done
$client -e 'CREATE DATABASE IF NOT EXISTS StrataFrameSample'
$client StrataFrameSample <"$top/src/Customers.sql"
