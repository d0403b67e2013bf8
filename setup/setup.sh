#!/bin/bash
# Sets up the SQL Server stand-in and the settings the suite reads:
#  - MariaDB with lower_case_table_names=1 (SQL Server's names don't mind case), root reachable on 127.0.0.1;
#  - the databases and the schema files each part ships under <part>/db/<database>.sql;
#  - the registry settings (Mono's registry) that point every product at 127.0.0.1.
# Run as root, with MariaDB installed. Safe to run again: the schema files drop nothing that holds data.
set -euo pipefail
cd "$(dirname "$0")/.."
RADICE="$PWD"

if ! mariadb -e "SELECT 1" >/dev/null 2>&1; then
    service mariadb start >/dev/null || (mysqld_safe >/dev/null 2>&1 &)
    for i in $(seq 1 30); do mariadb -e "SELECT 1" >/dev/null 2>&1 && break; sleep 1; done
fi
# SQL Server's names don't mind case (lower_case_table_names, which only takes on a new data
# directory); 127.0.0.1 is not resolved to localhost, so root@127.0.0.1 signs in with no password.
if [ "$(mariadb -N -e 'SELECT @@lower_case_table_names, @@skip_name_resolve')" != "1	1" ]; then
    service mariadb stop >/dev/null 2>&1 || mysqladmin shutdown || true
    printf '[mysqld]\nlower_case_table_names=1\nskip-name-resolve\n' > /etc/mysql/mariadb.conf.d/99-suite-notaro.cnf
    if [ ! -e /var/lib/mysql/.suite-notaro ]; then
        rm -rf /var/lib/mysql/*
        mariadb-install-db --user=mysql --datadir=/var/lib/mysql >/dev/null
        touch /var/lib/mysql/.suite-notaro
    fi
    service mariadb start >/dev/null
    for i in $(seq 1 30); do mariadb -e "SELECT 1" >/dev/null 2>&1 && break; sleep 1; done
fi
mariadb -e "CREATE USER IF NOT EXISTS 'root'@'127.0.0.1' IDENTIFIED BY ''; GRANT ALL ON *.* TO 'root'@'127.0.0.1' WITH GRANT OPTION;"

# The databases: notaro (Notaro98 and Protesti), cdg (controllo di gestione), docspaweb.
for db in notaro cdg docspaweb; do
    mariadb -e "CREATE DATABASE IF NOT EXISTS $db CHARACTER SET utf8mb4"
done
for schema in "$RADICE"/0*/db/*.sql; do
    [ -e "$schema" ] || continue
    db=$(basename "$schema" .sql)
    mariadb "$db" < "$schema"
done

# The registry settings, written through Mono's own registry.
csharp -e '
foreach (var k in new[] { "Notaro98", "Protesti", "DocsPaWeb" }) {
    string p = @"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\" + k + @"\SQL";
    Microsoft.Win32.Registry.SetValue(p, "SERVER", "127.0.0.1");
    Microsoft.Win32.Registry.SetValue(p, "DATABASE", k == "DocsPaWeb" ? "docspaweb" : "notaro");
    Microsoft.Win32.Registry.SetValue(p, "WSID", "root");
    Microsoft.Win32.Registry.SetValue(p, "PWD", "");
}
string cdg = @"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\sWinLEG\SQL";
Microsoft.Win32.Registry.SetValue(cdg, "CDG_SERVER", "127.0.0.1");
Microsoft.Win32.Registry.SetValue(cdg, "CDG_DATABASE", "cdg");
Microsoft.Win32.Registry.SetValue(cdg, "WSID", "root");
Microsoft.Win32.Registry.SetValue(cdg, "PWD", "");
'
echo "setup: MariaDB on 127.0.0.1 with notaro, cdg, docspaweb; registry settings written."
