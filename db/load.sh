#!/bin/sh
# Loads the program's databases into a running MariaDB and makes the program's user
# (modDrugManagement.ClickSetupSetting: csuser). Run as root (socket auth); safe to run again.
set -e
cd "$(dirname "$0")"
mariadb <<'SQL'
CREATE USER IF NOT EXISTS 'csuser'@'127.0.0.1' IDENTIFIED BY '<db-password>';
CREATE USER IF NOT EXISTS 'csuser'@'localhost' IDENTIFIED BY '<db-password>';
GRANT ALL PRIVILEGES ON *.* TO 'csuser'@'127.0.0.1';
GRANT ALL PRIVILEGES ON *.* TO 'csuser'@'localhost';
SQL
mariadb < schema.sql
mariadb < rows.sql
