#!/usr/bin/env bash
# Stand-in for the SQL Server host of the RubricaLannobex database: starts MariaDB (Debian's mariadb-server)
# on 127.0.0.1:3306 in sql_mode MSSQL, in its own data folder ($RUBRICA_DB_DIR), creates the user that
# src/app.config names and loads db/schema.sql into an empty server. Safe to run again: it only does what is missing.
set -euo pipefail
root=$(cd "$(dirname "$0")/../.." && pwd)
data=${RUBRICA_DB_DIR:-${TMPDIR:-/tmp}/rubrica-db}
sock="$data/mysqld.sock"
mkdir -p "$data"
if ! mariadb-admin --socket="$sock" ping >/dev/null 2>&1; then
  if [ ! -d "$data/mysql" ]; then
    mariadb-install-db --datadir="$data" --user="$(id -un)" --auth-root-authentication-method=socket \
      --skip-test-db >"$data/install.log" 2>&1
  fi
  mariadbd --no-defaults --datadir="$data" --socket="$sock" --pid-file="$data/mysqld.pid" \
    --bind-address=127.0.0.1 --port=3306 --sql-mode=MSSQL --user="$(id -un)" \
    --log-error="$data/error.log" >/dev/null 2>&1 &
  for _ in $(seq 60); do
    mariadb-admin --socket="$sock" ping >/dev/null 2>&1 && break
    sleep 1
  done
fi
if ! mariadb --socket="$sock" -e 'USE RubricaLannobex' >/dev/null 2>&1; then
  mariadb --socket="$sock" < "$root/db/schema.sql"
  mariadb --socket="$sock" -e "CREATE USER IF NOT EXISTS 'rubrica'@'127.0.0.1' IDENTIFIED BY 'rubrica';
    CREATE USER IF NOT EXISTS 'rubrica'@'localhost' IDENTIFIED BY 'rubrica';
    GRANT ALL ON RubricaLannobex.* TO 'rubrica'@'127.0.0.1', 'rubrica'@'localhost';"
fi
echo "database ready on 127.0.0.1:3306 (socket $sock)"
