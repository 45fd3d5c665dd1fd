#!/usr/bin/env bash
# Installs what is missing (mono-complete, mariadb-server), starts a local MariaDB on
# 127.0.0.1:13306 with its own data folder, and creates the database servidorve anew with the
# user VE and the tables of src/servidorve.sql. It can run again: a server already running is kept.
set -euo pipefail
cd "$(dirname "$0")/.."
DIR="${BD_DIR:-/tmp/servidorve-mariadb}"
SOCK="$DIR/mysqld.sock"

faltan=()
command -v mono >/dev/null || faltan+=(mono-complete)
command -v mariadbd >/dev/null || faltan+=(mariadb-server)
if [ ${#faltan[@]} -gt 0 ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends "${faltan[@]}"
fi

sql() { mariadb --socket="$SOCK" -uroot "$@"; }

if ! sql -e "SELECT 1" >/dev/null 2>&1; then
    if [ ! -d "$DIR/data/mysql" ]; then
        mkdir -p "$DIR"
        mariadb-install-db --user=root --datadir="$DIR/data" >"$DIR/install.log" 2>&1
    fi
    setsid mariadbd --no-defaults --user=root --datadir="$DIR/data" --socket="$SOCK" \
        --pid-file="$DIR/mysqld.pid" --log-error="$DIR/error.log" --port=13306 \
        --bind-address=127.0.0.1 --old-mode=NO_NULL_COLLATION_IDS </dev/null >/dev/null 2>&1 &
    for _ in $(seq 60); do
        sql -e "SELECT 1" >/dev/null 2>&1 && break
        sleep 1
    done
fi

# The password is the string that Utilidades.ObtieneCBD sets.
sql <<'SQL'
DROP DATABASE IF EXISTS servidorve;
CREATE DATABASE servidorve;
CREATE USER IF NOT EXISTS 'VE'@'%' IDENTIFIED BY '<password>';
CREATE USER IF NOT EXISTS 'VE'@'localhost' IDENTIFIED BY '<password>';
GRANT ALL ON servidorve.* TO 'VE'@'%';
GRANT ALL ON servidorve.* TO 'VE'@'localhost';
SQL
sql servidorve <src/servidorve.sql
echo "servidorve listo en 127.0.0.1:13306"
