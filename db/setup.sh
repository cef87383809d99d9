#!/usr/bin/env bash
# Starts MariaDB for the recipe programs, creates the user their configuration files name
# (recipes / recipes) and the databases of the ObjectContext models. Run as root; safe to rerun.
set -euo pipefail
cd "$(dirname "$0")/.."
if ! mysqladmin ping >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  # MySql.Data 6.9.5 cannot read the NULL collation ids of MariaDB 10.10+ without this option.
  mysqld_safe --old-mode=NO_NULL_COLLATION_IDS >/dev/null 2>&1 &
  for _ in $(seq 60); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
fi
mysql <<'SQL'
SET GLOBAL old_mode = 'NO_NULL_COLLATION_IDS';
CREATE USER IF NOT EXISTS 'recipes'@'localhost' IDENTIFIED BY 'recipes';
GRANT ALL PRIVILEGES ON *.* TO 'recipes'@'localhost';
SQL
for script in */src/*.sql; do mysql < "$script"; done
