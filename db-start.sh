#!/bin/bash
# Starts MariaDB with mariadb.cnf on its own data folder, unless the program's server already
# answers, and lets root in over TCP with the password the program reads from PMR.DP.
set -e
PASS=${JALRENOR_DB_PASSWORD:-jalrenor}
DATADIR=${JALRENOR_DB_DIR:-/var/lib/jalrenor-mariadb}
CNF="$(cd "$(dirname "$0")" && pwd)/mariadb.cnf"
if mariadb-admin -uroot -p"$PASS" -h127.0.0.1 ping >/dev/null 2>&1; then exit 0; fi
mkdir -p /run/mysqld "$DATADIR"
chown mysql:mysql /run/mysqld "$DATADIR"
if [ ! -d "$DATADIR/mysql" ]; then
  mariadb-install-db --defaults-file="$CNF" --datadir="$DATADIR" --auth-root-authentication-method=socket >/dev/null
fi
mariadbd --defaults-file="$CNF" --datadir="$DATADIR" >/tmp/jalrenor-mariadb.log 2>&1 &
for i in $(seq 60); do mariadb-admin --socket=/run/mysqld/mysqld.sock ping >/dev/null 2>&1 && break; sleep 1; done
mariadb --socket=/run/mysqld/mysqld.sock -uroot -e "ALTER USER root@localhost IDENTIFIED VIA unix_socket OR mysql_native_password USING PASSWORD('$PASS')"
