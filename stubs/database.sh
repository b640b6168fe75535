#!/usr/bin/env bash
# Stand-in for the panel's SQL Server, which can't be had here: Debian's MariaDB started with sql_mode MSSQL
# (it reads the forms' [bracketed] names) on 127.0.0.1:3307, with a data folder of its own. On a new folder it
# creates the database and the login that src/App.config names and loads src/schema.sql. Run as root.
set -e
data=${PRIVIREL_DB:-/tmp/privirel-db}
sock=$data/mysqld.sock
sql() { mariadb --socket="$sock" "$@"; }
mariadb-admin --socket="$sock" ping >/dev/null 2>&1 && exit 0
new=
if [ ! -d "$data/mysql" ]; then
    mariadb-install-db --user=mysql --datadir="$data" >/dev/null
    new=1
fi
mariadbd --user=mysql --datadir="$data" --socket="$sock" --bind-address=127.0.0.1 --port=3307 \
    --skip-name-resolve --sql-mode=MSSQL >"$data.log" 2>&1 &
for i in $(seq 60); do mariadb-admin --socket="$sock" ping >/dev/null 2>&1 && break; sleep 1; done
if [ -n "$new" ]; then
    sql -e "CREATE DATABASE privirel; CREATE USER 'privirel'@'127.0.0.1' IDENTIFIED BY 'privirel';
            GRANT ALL ON privirel.* TO 'privirel'@'127.0.0.1';"
    sql privirel < "$(dirname "$0")/../src/schema.sql"
fi
