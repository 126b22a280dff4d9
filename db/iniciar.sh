#!/bin/bash
# Starts MariaDB (table names lower-cased, as the programs write them in mixed case), makes the
# database and its user, and loads every db/*.sql in name order (schema files, then seed.sql).
# Idempotent: a running server is reused; tables are made with CREATE TABLE IF NOT EXISTS.
#   DB_DATA  data folder (default /var/tmp/lanmedex-db)      DB_EXTRA  more *.sql to load after db/
set -e
DIR="$(cd "$(dirname "$0")" && pwd)"
DATA="${DB_DATA:-/var/tmp/lanmedex-db}"
SOCK="$DATA/mysqld.sock"
if ! mariadb-admin --socket="$SOCK" -uroot ping >/dev/null 2>&1; then
  if [ ! -d "$DATA/mysql" ]; then
    mkdir -p "$DATA"
    mariadb-install-db --user=root --datadir="$DATA" --auth-root-authentication-method=socket >/dev/null
  fi
  mariadbd --user=root --datadir="$DATA" --socket="$SOCK" --port=3306 --bind-address=127.0.0.1 \
    --lower-case-table-names=1 --pid-file="$DATA/mysqld.pid" --log-error="$DATA/error.log" \
    --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci >/dev/null 2>&1 &
  for i in $(seq 1 60); do mariadb-admin --socket="$SOCK" -uroot ping >/dev/null 2>&1 && break; sleep 1; done
fi
SQL="mariadb --socket=$SOCK -uroot"
$SQL -e "CREATE DATABASE IF NOT EXISTS lanmedex;
CREATE USER IF NOT EXISTS 'lanmedex'@'127.0.0.1' IDENTIFIED BY 'lanmedex';
CREATE USER IF NOT EXISTS 'lanmedex'@'localhost' IDENTIFIED BY 'lanmedex';
GRANT ALL ON lanmedex.* TO 'lanmedex'@'127.0.0.1';
GRANT ALL ON lanmedex.* TO 'lanmedex'@'localhost';"
for f in "$DIR"/*.sql ${DB_EXTRA:+"$DB_EXTRA"/*.sql}; do
  [ -f "$f" ] && $SQL lanmedex < "$f"
done
echo "MariaDB ready on 127.0.0.1:3306, database lanmedex"
