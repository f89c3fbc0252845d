#!/bin/sh
# Starts the QUANEREL MariaDB server (data in var/mariadb under the repo root) and, when the
# database is new, creates database quanerel, its user and loads schema.sql then settings.sql.
# Port: DB_PORT (default 3307) on 127.0.0.1; socket var/mariadb.sock. Safe to run again.
set -e
ROOT=$(cd "$(dirname "$0")/.." && pwd)
VAR="$ROOT/var"
DATA="$VAR/mariadb"
SOCK="$VAR/mariadb.sock"
PORT="${DB_PORT:-3307}"
DB=quanerel
mkdir -p "$VAR"
USEROPT=""
[ "$(id -u)" = 0 ] && USEROPT="--user=root"
sql() { mariadb --no-defaults --protocol=socket --socket="$SOCK" -uroot --default-character-set=utf8mb4 "$@"; }
up() { mariadb-admin --no-defaults --protocol=socket --socket="$SOCK" -uroot ping >/dev/null 2>&1; }

if [ ! -d "$DATA/mysql" ]; then
  mariadb-install-db --no-defaults $USEROPT --datadir="$DATA" --auth-root-authentication-method=normal \
    --lower-case-table-names=1 --skip-test-db >"$VAR/mariadb-install.log" 2>&1 \
    || { cat "$VAR/mariadb-install.log"; exit 1; }
fi

if ! up; then
  nohup mariadbd --no-defaults $USEROPT --datadir="$DATA" --socket="$SOCK" --port="$PORT" \
    --bind-address=127.0.0.1 --pid-file="$VAR/mariadb.pid" --log-error="$VAR/mariadb.err" \
    --lower-case-table-names=1 --character-set-server=utf8mb4 --collation-server=utf8mb4_bin \
    --sql-mode=ORACLE,EMPTY_STRING_IS_NULL >/dev/null 2>&1 &
  i=0
  until up; do
    i=$((i + 1))
    if [ $i -gt 60 ]; then echo "mariadbd did not start; see $VAR/mariadb.err" >&2; exit 1; fi
    sleep 1
  done
fi

if [ -z "$(sql -N -e "SHOW DATABASES LIKE '$DB'")" ]; then
  sql -e "CREATE DATABASE $DB CHARACTER SET utf8mb4 COLLATE utf8mb4_bin;
    CREATE USER IF NOT EXISTS 'quanerel'@'localhost' IDENTIFIED BY 'quanerel';
    CREATE USER IF NOT EXISTS 'quanerel'@'127.0.0.1' IDENTIFIED BY 'quanerel';
    GRANT ALL PRIVILEGES ON $DB.* TO 'quanerel'@'localhost';
    GRANT ALL PRIVILEGES ON $DB.* TO 'quanerel'@'127.0.0.1';"
  if ! { sql "$DB" <"$ROOT/db/schema.sql" && sql "$DB" <"$ROOT/db/settings.sql"; }; then
    sql -e "DROP DATABASE $DB"
    echo "loading db/schema.sql or db/settings.sql failed" >&2
    exit 1
  fi
  echo "database $DB created"
fi
echo "MariaDB up on 127.0.0.1:$PORT (socket $SOCK)"
