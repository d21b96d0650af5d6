#!/usr/bin/env bash
# Installs what is missing, starts MariaDB, makes the program's database once and the tests' own
# database afresh, then builds the program and runs the tests.
set -eu
cd "$(dirname "$0")/.."
paket="mono-devel libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil xvfb xauth mariadb-server"
if ! dpkg -s $paket >/dev/null 2>&1; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y $paket
fi
if ! mariadb -e 'SELECT 1' >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mariadbd-safe >/dev/null 2>&1 &)
  for _ in $(seq 60); do mariadb -e 'SELECT 1' >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb -e "CREATE USER IF NOT EXISTS 'listrik'@'localhost' IDENTIFIED BY 'listrik';
  GRANT ALL ON db_listrik.* TO 'listrik'@'localhost'; GRANT ALL ON db_listrik_test.* TO 'listrik'@'localhost';
  DROP DATABASE IF EXISTS db_listrik_test; CREATE DATABASE db_listrik_test;"
mariadb db_listrik_test <src/db/listrik.sql
if ! mariadb -e 'USE db_listrik' 2>/dev/null; then
  mariadb -e 'CREATE DATABASE db_listrik' && mariadb db_listrik <src/db/listrik.sql
fi
xvfb-run -a dotnet test tests
