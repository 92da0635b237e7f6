#!/bin/bash
# STAND-IN host for the Fendevia source: MariaDB (MySQL) over ODBC, for the Fendevia upgrade.
export DEBIAN_FRONTEND=noninteractive
dpkg -s mariadb-server unixodbc odbc-mariadb >/dev/null 2>&1 || \
  { apt-get update && apt-get install -y mariadb-server unixodbc odbc-mariadb; }
if ! odbcinst -q -d -n "MySQL ODBC 5.1 Driver" >/dev/null 2>&1; then
  MAODBC=$(dpkg -L odbc-mariadb | grep '/libmaodbc\.so$' | head -n 1)
  printf '[MySQL ODBC 5.1 Driver]\nDescription=MariaDB Connector/ODBC under the name NorlaZo uses\nDriver=%s\n' "$MAODBC" > /tmp/norlazo-mysql-odbc.ini
  odbcinst -i -d -f /tmp/norlazo-mysql-odbc.ini
fi
if ! mariadb-admin ping --silent >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  (mariadbd --user=mysql --bind-address=127.0.0.1 --port=3306 >/tmp/norlazo-mariadb.log 2>&1 &)
  for i in $(seq 1 60); do mariadb-admin ping --silent >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb < "$(dirname "$0")/fendevia-mysql.sql"
