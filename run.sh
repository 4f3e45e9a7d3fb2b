#!/usr/bin/env bash
# bash run.sh test: builds the program and runs its tests; bash run.sh start: builds and starts it.
# Installs Mono, Xvfb and MariaDB from Debian's packages where missing, starts MariaDB, and loads
# src/schema.sql into the program's database and into the tests' own.
set -euo pipefail
cd "$(dirname "$0")"
if ! dpkg -s mono-devel mariadb-server xvfb >/dev/null 2>&1; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-devel mariadb-server xvfb
fi
mariadb -e "SELECT 1" >/dev/null 2>&1 || service mariadb start
for db in MYONLINEDB MYONLINEDB_test; do
    mariadb -e "CREATE DATABASE IF NOT EXISTS $db; CREATE USER IF NOT EXISTS 'ccms'@'localhost' IDENTIFIED BY 'ccms'; GRANT ALL ON $db.* TO 'ccms'@'localhost'"
    mariadb "$db" < src/schema.sql
done
if [ -z "${DISPLAY:-}" ]; then
    Xvfb :99 >/dev/null 2>&1 &
    export DISPLAY=:99
fi
case "${1:-test}" in
    test) dotnet test tests ;;
    start) dotnet build src && mono src/bin/Debug/net48/Creditcardmanagementsystem.exe ;;
esac
