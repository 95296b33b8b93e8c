#!/usr/bin/env bash
# Starts MariaDB on 127.0.0.1:3306 when it is not running, then loads the schema (harmless twice),
# under the databases garmetro, garmetro_jr1 and garmetro_mis1, or NAME, NAME_jr1 and NAME_mis1: up.sh [NAME]
set -e
if ! mysqladmin --silent ping >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  [ -d /var/lib/mysql/mysql ] || mysql_install_db --user=mysql >/dev/null
  (mysqld_safe --bind-address=127.0.0.1 --port=3306 >/dev/null 2>&1 &)
  for i in $(seq 1 30); do mysqladmin --silent ping >/dev/null 2>&1 && break; sleep 1; done
fi
sed -E "s/(DATABASE IF NOT EXISTS |USE |ON \`?)garmetro/\1${1:-garmetro}/" "$(dirname "$0")/schema.sql" | mysql -uroot
