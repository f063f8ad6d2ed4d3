#!/usr/bin/env bash
# Makes a MariaDB data folder of the project's own (db/data), starts mariadbd on 127.0.0.1:3307
# (the port src/dbcon.ini names), creates the database cs2002 and the user clsinfo, and loads
# db/schema.sql. Safe to run again: a running server is left as it is.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
data="$here/data"
port=3307
sock="$data/mysql.sock"
if [ ! -d "$data/mysql" ]; then
  mkdir -p "$data"
  mariadb-install-db --no-defaults --user="$(id -un)" --datadir="$data" --auth-root-authentication-method=normal >"$here/install.log" 2>&1
fi
if ! mariadb-admin --no-defaults --protocol=socket --socket="$sock" -uroot ping >/dev/null 2>&1; then
  mariadbd --no-defaults --user="$(id -un)" --datadir="$data" --socket="$sock" --pid-file="$data/mariadbd.pid" \
    --bind-address=127.0.0.1 --port=$port --lower-case-table-names=1 --sql-mode=NO_ENGINE_SUBSTITUTION \
    --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci --log-error="$data/error.log" &
  for _ in $(seq 1 60); do
    mariadb-admin --no-defaults --protocol=socket --socket="$sock" -uroot ping >/dev/null 2>&1 && break
    sleep 1
  done
fi
mariadb --no-defaults --protocol=socket --socket="$sock" -uroot <<SQL
CREATE DATABASE IF NOT EXISTS cs2002 DEFAULT CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'clsinfo'@'127.0.0.1' IDENTIFIED BY 'clsinfo';
CREATE USER IF NOT EXISTS 'clsinfo'@'localhost' IDENTIFIED BY 'clsinfo';
GRANT ALL PRIVILEGES ON *.* TO 'clsinfo'@'127.0.0.1';
GRANT ALL PRIVILEGES ON *.* TO 'clsinfo'@'localhost';
SQL
mariadb --no-defaults --protocol=socket --socket="$sock" -uroot cs2002 <"$here/schema.sql"
echo "MariaDB ready on 127.0.0.1:$port, database cs2002"
