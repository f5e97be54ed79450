#!/usr/bin/env bash
# Installs what TalbeTec needs (Mono, Xvfb, MariaDB), starts MariaDB and creates the BBS database, its user and schema.
set -euo pipefail
cd "$(dirname "$0")"
SUDO=; [ "$(id -u)" = 0 ] || SUDO=sudo
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v mysqld_safe >/dev/null; then
    $SUDO apt-get update
    $SUDO env DEBIAN_FRONTEND=noninteractive apt-get install -y mono-devel libmono-system-windows-forms4.0-cil \
        libmono-system-data4.0-cil xvfb xauth mariadb-server
fi
if ! $SUDO mariadb-admin ping >/dev/null 2>&1; then
    $SUDO sh -c 'mysqld_safe --user=mysql >/dev/null 2>&1 &'
    for _ in $(seq 60); do $SUDO mariadb-admin ping >/dev/null 2>&1 && break; sleep 1; done
fi
$SUDO mariadb -uroot < src/BBS.sql
$SUDO mariadb -uroot -e "CREATE USER IF NOT EXISTS 'talbetec'@'localhost' IDENTIFIED BY 'talbetec';
    GRANT ALL ON BBS.* TO 'talbetec'@'localhost';"
