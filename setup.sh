#!/usr/bin/env bash
# Installs and starts what Troop Roster needs to run and to be tested, as root, on Debian:
# Mono with Windows Forms, Xvfb, PostgreSQL (standing in for the original database server) and
# a CUPS-PDF virtual printer made the default. Creates the role, the user's database and the
# tests' database, each with the table from src/Database1.sql. Safe to run again.
set -euo pipefail
cd "$(dirname "$0")"

packages="mono-complete xvfb postgresql cups printer-driver-cups-pdf"
missing=""
for package in $packages; do
    [ "$(dpkg-query -W -f '${db:Status-Status}' "$package" 2>/dev/null)" = installed ] || missing="$missing $package"
done
if [ -n "$missing" ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing
fi

service postgresql start
until pg_isready -q -h localhost; do sleep 1; done
sql() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -qAt "$@"; }
if [ -z "$(sql -c "SELECT 1 FROM pg_roles WHERE rolname = 'troop_roster'")" ]; then
    sql -c "CREATE ROLE troop_roster LOGIN PASSWORD 'troop_roster'"
fi
for db in database1 database1_test; do
    if [ -z "$(sql -c "SELECT 1 FROM pg_database WHERE datname = '$db'")" ]; then
        sql -c "CREATE DATABASE $db OWNER troop_roster"
    fi
    PGPASSWORD=troop_roster PGOPTIONS=--client-min-messages=warning psql -v ON_ERROR_STOP=1 -q -h localhost -U troop_roster -d $db -f src/Database1.sql
done

service cups start
until lpstat -r 2>/dev/null | grep "is running" >/dev/null; do sleep 1; done
if ! lpstat -p PDF >/dev/null 2>&1; then
    lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
fi
lpadmin -d PDF
