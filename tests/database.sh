#!/usr/bin/env bash
# Starts the local MariaDB and loads src/schema.sql into database datademon (user datademon, password datademon),
# and into datademon_other: a second department's database on the same server.
set -euo pipefail
cd "$(dirname "$0")/.."
if ! mariadb -e 'select 1' >/dev/null 2>&1; then
  (service mariadb start || service mysql start) >/dev/null 2>&1 || (mysqld_safe --user=mysql >/dev/null 2>&1 &)
  for i in $(seq 1 30); do mariadb -e 'select 1' >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb <<'SQL'
DROP DATABASE IF EXISTS datademon;
CREATE DATABASE datademon CHARACTER SET utf8mb4;
DROP DATABASE IF EXISTS datademon_other;
CREATE DATABASE datademon_other CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'datademon'@'localhost' IDENTIFIED BY 'datademon';
CREATE USER IF NOT EXISTS 'datademon'@'127.0.0.1' IDENTIFIED BY 'datademon';
GRANT ALL ON datademon.* TO 'datademon'@'localhost';
GRANT ALL ON datademon.* TO 'datademon'@'127.0.0.1';
GRANT ALL ON datademon_other.* TO 'datademon'@'localhost';
GRANT ALL ON datademon_other.* TO 'datademon'@'127.0.0.1';
SQL
mariadb datademon < src/schema.sql
mariadb datademon_other < src/schema.sql
