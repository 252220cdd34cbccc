#!/bin/bash
# Sets up the database of the database workflows on this machine, as root, and can be run again:
# installs MariaDB, unixODBC and Debian's MariaDB ODBC driver, starts the server (without systemd)
# when it is not running, creates the database `uipath` and its tables (db/schema.sql), and defines
# the system DSN UIPATH_MYSQL (user root, through the server's local socket) in /etc/odbc.ini.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
socket=/run/mysqld/mysqld.sock

if ! dpkg -s mariadb-server unixodbc odbc-mariadb >/dev/null 2>&1; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mariadb-server unixodbc odbc-mariadb >/dev/null
fi

if ! mysqladmin --socket="$socket" --silent ping >/dev/null 2>&1; then
    install -d -o mysql -g mysql /run/mysqld
    setsid mysqld_safe --user=mysql </dev/null >/dev/null 2>&1 &
    for _ in $(seq 120); do
        mysqladmin --socket="$socket" --silent ping >/dev/null 2>&1 && break
        sleep 0.5
    done
    mysqladmin --socket="$socket" --silent ping >/dev/null
fi

mysql --socket="$socket" -u root < "$here/schema.sql"

# The driver Debian's odbc-mariadb registers; registered here where it is missing.
if ! odbcinst -q -d -n "MariaDB Unicode" >/dev/null 2>&1; then
    odbcinst -i -d -r >/dev/null <<'INI'
[MariaDB Unicode]
Driver=libmaodbc.so
Description=MariaDB Connector/ODBC(Unicode)
INI
fi

odbcinst -u -s -l -n UIPATH_MYSQL >/dev/null 2>&1 || true
odbcinst -i -s -l -r >/dev/null <<INI
[UIPATH_MYSQL]
Description=Local MariaDB for the database workflows
Driver=MariaDB Unicode
Server=localhost
Socket=$socket
Database=uipath
User=root
CHARSET=utf8mb4
INI
echo "db/setup.sh: MariaDB running, database uipath ready, DSN UIPATH_MYSQL defined"
