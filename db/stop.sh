#!/bin/sh
# Stops the QUANEREL MariaDB server started by db/start.sh.
ROOT=$(cd "$(dirname "$0")/.." && pwd)
mariadb-admin --no-defaults --protocol=socket --socket="$ROOT/var/mariadb.sock" -uroot shutdown 2>/dev/null || true
