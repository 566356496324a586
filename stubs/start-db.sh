#!/bin/bash
# Stands in for SQL Server: starts a private MariaDB server (sql_mode MSSQL) on 127.0.0.1
# with its own data folder, holding database dbo (user rms / rms) loaded from db/schema.sql.
# Usage: start-db.sh [--fresh | --stop]   (env: RMDB_DATA, RMDB_PORT)
DATA=${RMDB_DATA:-$HOME/.restaurant-manager-db}
PORT=${RMDB_PORT:-3306}
SCHEMA="$(cd "$(dirname "$0")/.." && pwd)/db/schema.sql"
SOCK="$DATA/mysqld.sock"
USR=(); [ "$(id -u)" = 0 ] && USR=(--user=root)
sql() { mariadb --socket="$SOCK" -uroot "$@"; }

if [ "$1" = --stop ]; then
  [ -f "$DATA/mysqld.pid" ] && kill "$(cat "$DATA/mysqld.pid")" 2>/dev/null &&
    while [ -f "$DATA/mysqld.pid" ]; do sleep 0.2; done
  exit 0
fi

NEW=
if [ ! -d "$DATA/db/mysql" ]; then
  mkdir -p "$DATA/db"
  mariadb-install-db --no-defaults "${USR[@]}" --datadir="$DATA/db" --auth-root-authentication-method=socket >"$DATA/install.log" 2>&1 || { cat "$DATA/install.log"; exit 1; }
  NEW=1
fi

if ! sql -e 'select 1' >/dev/null 2>&1; then
  mariadbd --no-defaults "${USR[@]}" --datadir="$DATA/db" --socket="$SOCK" --pid-file="$DATA/mysqld.pid" \
    --bind-address=127.0.0.1 --port="$PORT" --sql-mode=MSSQL --lower-case-table-names=1 \
    --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
    --log-bin-trust-function-creators=1 --log-error="$DATA/error.log" >/dev/null 2>&1 &
  for i in $(seq 1 150); do sql -e 'select 1' >/dev/null 2>&1 && break; sleep 0.2; done
  sql -e 'select 1' >/dev/null 2>&1 || { tail -20 "$DATA/error.log"; exit 1; }
fi

if [ -n "$NEW" ]; then
  sql -e "CREATE USER IF NOT EXISTS 'rms'@'%' IDENTIFIED BY 'rms';
    CREATE USER IF NOT EXISTS 'rms'@'localhost' IDENTIFIED BY 'rms';
    CREATE USER IF NOT EXISTS 'rms'@'127.0.0.1' IDENTIFIED BY 'rms';
    GRANT ALL ON dbo.* TO 'rms'@'%'; GRANT ALL ON dbo.* TO 'rms'@'localhost'; GRANT ALL ON dbo.* TO 'rms'@'127.0.0.1';"
fi
if [ -n "$NEW" ] || [ "$1" = --fresh ]; then
  sql -e 'DROP DATABASE IF EXISTS dbo; CREATE DATABASE dbo;' && sql dbo <"$SCHEMA" || exit 1
fi
exit 0
