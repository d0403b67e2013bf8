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

# The databases: notaro (Notaro98, Protesti and DocsPaWeb), cdg (controllo di gestione).
for db in notaro cdg; do
    mariadb -e "CREATE DATABASE IF NOT EXISTS $db CHARACTER SET utf8mb4"
done
for schema in "$RADICE"/0*/db/*.sql; do
    [ -e "$schema" ] || continue
    db=$(basename "$schema" .sql)
    mariadb "$db" < "$schema"
done

# The Notaro98 folders (PathMain, PathPratiche) and, in {PathMain}/EXE, the stand-in of the older
# CreaHeader.exe that 001 launches.
mkdir -p /opt/suite-notaro/Notaro98/EXE /opt/suite-notaro/Notaro98/Pratiche
mcs -out:/opt/suite-notaro/Notaro98/EXE/CreaHeader.exe "$RADICE/stubs/CreaHeader/CreaHeader.cs"
# The controllo di gestione's folders (004): the cubes and their backup, the cube scripts, the pivot layouts.
mkdir -p /opt/suite-notaro/Notaro98/CDG/Cubi /opt/suite-notaro/Notaro98/CDG/Script \
         "/opt/suite-notaro/Notaro98/Suite Notaro/CDG/Cubi" "/opt/suite-notaro/Notaro98/Suite Notaro/CDG/Script" \
         "/opt/suite-notaro/Notaro98/Suite Notaro/CDG/Xml"

# 006: the install data of the electronic invoices (FatturaPA schemas, ministerial tables) in Notaro98's
# PathDati, and the accounting's data folder (Contab98 PathDati) that holds the invoices' XML files.
mkdir -p /opt/suite-notaro/Notaro98/Dati /opt/suite-notaro/Contab98/Dati
cp "$RADICE"/006_SuiteNotaro/dati/* /opt/suite-notaro/Notaro98/Dati/

# The search's local install folder (LocPathMain, 003/005): the index in Dati/Indice, and in Dati/Temp the
# scripts of the triggers that queue gdoDocumentHeader's changes into FileToIndex.
mkdir -p /opt/suite-notaro/LocNotaro98/Dati/Temp /opt/suite-notaro/LocNotaro98/Dati/Indice
cp "$RADICE"/003_LuceneUI/Dati/Temp/*_gdoDocumentHeader.txt /opt/suite-notaro/LocNotaro98/Dati/Temp/

# 007: the page backgrounds of the dichiarazione di successione (install data, PathMain\modelli): blank
# placeholders named after their file, one per form page and language. GDI+ opens files by itself,
# without Mono's MONO_IOMAP, so each is linked too under the name its Windows path gives on Linux.
MODELLI=/opt/suite-notaro/Notaro98/modelli/DichiarazioneSuccessione
for lingua in "" deu slo; do
    cartella="$MODELLI${lingua:+/$lingua}"
    mkdir -p "$cartella"
    for n in $(seq -f %04g 1 19); do
        nome="ModSucc_${lingua:+${lingua}_}Pag$n.jpg"
        [ -e "$cartella/$nome" ] || convert -size 827x1169 xc:white -fill '#999999' -pointsize 14 \
            -annotate +20+1160 "$nome (segnaposto)" "$cartella/$nome" 2>/dev/null \
            || convert -size 827x1169 xc:white "$cartella/$nome"
        ln -sf "$cartella/$nome" "/opt/suite-notaro/Notaro98\\modelli\\DichiarazioneSuccessione${lingua:+\\$lingua}\\$nome"
    done
done

# The registry settings, written through Mono's own registry.
csharp -e '
Microsoft.Win32.Registry.SetValue(@"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Notaro98", "LocPathMain", "/opt/suite-notaro/LocNotaro98");
Microsoft.Win32.Registry.SetValue(@"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Notaro98", "IDStudio", "5d2f6c1e-8a43-4b7e-9c1a-2f0e7b3d4a60");
Microsoft.Win32.Registry.SetValue(@"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Notaro98", "PathMain", "/opt/suite-notaro/Notaro98");
Microsoft.Win32.Registry.SetValue(@"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Notaro98", "PathPratiche", "/opt/suite-notaro/Notaro98/Pratiche");
Microsoft.Win32.Registry.SetValue(@"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Notaro98", "PathDati", "/opt/suite-notaro/Notaro98/Dati");
Microsoft.Win32.Registry.SetValue(@"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Contab98", "PathDati", "/opt/suite-notaro/Contab98/Dati");
// 006: the hosts of the e-invoice hub (production and test) go to the hub stand-in (stubs/HubSdi) on this machine.
foreach (var h in new[] { "hubfe.solutiondocondemand.com", "testfe.solutiondocondemand.com" })
    Microsoft.Win32.Registry.SetValue(@"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\Namirial\Host", h, "http://127.0.0.1:8089");
foreach (var k in new[] { "Notaro98", "Protesti", "DocsPaWeb" }) {
    string p = @"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\" + k + @"\SQL";
    Microsoft.Win32.Registry.SetValue(p, "SERVER", "127.0.0.1");
    Microsoft.Win32.Registry.SetValue(p, "DATABASE", "notaro");
    Microsoft.Win32.Registry.SetValue(p, "WSID", "root");
    Microsoft.Win32.Registry.SetValue(p, "PWD", "");
}
string cdg = @"HKEY_LOCAL_MACHINE\SOFTWARE\PelsaFen\sWinLEG\SQL";
Microsoft.Win32.Registry.SetValue(cdg, "CDG_SERVER", "127.0.0.1");
Microsoft.Win32.Registry.SetValue(cdg, "CDG_DATABASE", "cdg");
Microsoft.Win32.Registry.SetValue(cdg, "WSID", "root");
Microsoft.Win32.Registry.SetValue(cdg, "PWD", "");
'
echo "setup: MariaDB on 127.0.0.1 with notaro, cdg; registry settings written."
