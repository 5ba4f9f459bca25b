#!/usr/bin/env bash
# Starts MariaDB set up for the program (lower_case_table_names=1, root over TCP with an empty
# password, as the program's default settings expect) and loads the schema into each database
# named on the command line that does not exist yet (default: pendaftaran).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
cnf=/etc/mysql/mariadb.conf.d/99-pendaftaran.cnf
if ! cmp -s "$here/mariadb.cnf" "$cnf"; then
  cp "$here/mariadb.cnf" "$cnf"
  if mysqladmin ping >/dev/null 2>&1; then service mariadb stop >/dev/null; fi
fi
if ! mysqladmin ping >/dev/null 2>&1; then
  service mariadb start >/dev/null
fi
mysql -uroot -e "ALTER USER root@localhost IDENTIFIED VIA mysql_native_password USING PASSWORD('') OR unix_socket"
for db in "${@:-pendaftaran}"; do
  if [ -z "$(mysql -uroot -N -e "SHOW DATABASES LIKE '$db'")" ]; then
    mysql -uroot -e "CREATE DATABASE \`$db\`"
    mysql -uroot "$db" < "$here/pendaftaran.sql"
  fi
done
