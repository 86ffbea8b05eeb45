#!/usr/bin/env bash
# Starts a local MariaDB if none answers, creates user soldavo/soldavo and loads src/db/schema.sql,
# then src/db/seed.sql when the database has no rows yet. --reset drops the Soldavo database first.
set -e
cd "$(dirname "$0")/.."
SQL="mariadb -uroot"
[ "$(id -u)" = 0 ] || SQL="sudo mariadb -uroot"

if ! mysqladmin ping >/dev/null 2>&1; then
  service mariadb start >/dev/null 2>&1 || service mysql start >/dev/null 2>&1 || {
    mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
    (mysqld_safe >/dev/null 2>&1 &)
  }
  for i in $(seq 60); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
  mysqladmin ping >/dev/null 2>&1 || { echo "MariaDB did not start" >&2; exit 1; }
fi

# The program's SQL was written for MySQL's permissive mode: the server takes it as it is.
$SQL -e "SET GLOBAL sql_mode = 'NO_ENGINE_SUBSTITUTION'"
[ "$1" = "--reset" ] && $SQL -e "DROP DATABASE IF EXISTS Soldavo"
$SQL -e "CREATE USER IF NOT EXISTS 'soldavo'@'localhost' IDENTIFIED BY 'soldavo';
  CREATE USER IF NOT EXISTS 'soldavo'@'127.0.0.1' IDENTIFIED BY 'soldavo';
  GRANT ALL PRIVILEGES ON Soldavo.* TO 'soldavo'@'localhost', 'soldavo'@'127.0.0.1'; FLUSH PRIVILEGES;"
$SQL < src/db/schema.sql
if [ "$($SQL -N -e 'SELECT COUNT(*) FROM Soldavo.voucherno')" = 0 ]; then $SQL < src/db/seed.sql; fi
echo "Soldavo database ready on 127.0.0.1:3306 (user soldavo)"
