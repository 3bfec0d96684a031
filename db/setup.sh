#!/bin/sh
# Installs MariaDB where it is missing, starts it without systemd, creates the
# databases and the user that My.MySettings names, and loads the schema files.
# Safe to run again: tables are created only where missing, views are replaced.
set -e
cd "$(dirname "$0")"
SUDO=""
[ "$(id -u)" = 0 ] || SUDO="sudo"
if ! command -v mariadbd >/dev/null 2>&1; then
    $SUDO apt-get update
    DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y mariadb-server
fi
if ! $SUDO mariadb -e "SELECT 1" >/dev/null 2>&1; then
    $SUDO mkdir -p /run/mysqld
    $SUDO chown mysql:mysql /run/mysqld
    $SUDO sh -c 'mariadbd-safe >/dev/null 2>&1 &'
    i=0
    until $SUDO mariadb -e "SELECT 1" >/dev/null 2>&1; do
        i=$((i + 1))
        [ $i -lt 60 ] || { echo "MariaDB did not start" >&2; exit 1; }
        sleep 1
    done
fi
$SUDO mariadb <<'SQL'
CREATE DATABASE IF NOT EXISTS TEMS;
CREATE DATABASE IF NOT EXISTS EvlaZoWeb;
CREATE USER IF NOT EXISTS 'evlazo'@'localhost' IDENTIFIED BY 'evlazo';
GRANT ALL PRIVILEGES ON TEMS.* TO 'evlazo'@'localhost';
GRANT ALL PRIVILEGES ON EvlaZoWeb.* TO 'evlazo'@'localhost';
SQL
[ ! -f tems.sql ] || $SUDO mariadb TEMS < tems.sql
$SUDO mariadb EvlaZoWeb < web.sql
echo "MariaDB ready: databases TEMS and EvlaZoWeb, user evlazo"
