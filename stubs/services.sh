#!/usr/bin/env bash
# Installs (apt-get) what the jobs and tests need and starts the services; safe to run twice.
# MariaDB stands in for the SQL Server that RprIsEmri's designer names: database ETA_RALSANIA_2019, the program's
# user and the tables of stubs/schema.sql. CUPS with a cups-pdf queue as the default printer stands in for a printer:
# printed pages land as PDFs in $HOME/PDF.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
export DEBIAN_FRONTEND=noninteractive
apt-get update -qq
apt-get install -y -qq mono-runtime mono-devel libmono-system-windows-forms4.0-cil libgdiplus xvfb xauth xdotool \
  fonts-dejavu-core mariadb-server cups cups-bsd printer-driver-cups-pdf >/dev/null
service mariadb start
mysql <<'SQL'
CREATE DATABASE IF NOT EXISTS ETA_RALSANIA_2019 CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'evnotra'@'localhost' IDENTIFIED BY 'evnotra';
GRANT ALL ON ETA_RALSANIA_2019.* TO 'evnotra'@'localhost';
SQL
mysql --default-character-set=utf8mb4 ETA_RALSANIA_2019 < "$here/schema.sql"
pgrep -x cupsd >/dev/null || cupsd
lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF
