#!/usr/bin/env bash
# Prepares this machine to build, test and run Dorrevel under Mono: installs the Debian
# packages, starts the MariaDB server that stands in for db.example (and CUPS, with a PDF
# queue as the default printer), loads the schema, makes sure Mono's registry has both Run
# keys, and builds the program with its stand-ins.
set -e
cd "$(dirname "$0")"

PKGS="mono-runtime mono-devel libgdiplus xvfb xauth mariadb-server cups printer-driver-cups-pdf
      espeak-ng fonts-dejavu-core gcc pci.ids"
missing=$(for p in $PKGS; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
fi

# The database host the code names is this machine.
grep -q "db.example" /etc/hosts || echo "127.0.0.1 db.example" >> /etc/hosts

# MariaDB stands in for the MySQL server, with both users the code connects as.
if ! mysqladmin ping >/dev/null 2>&1; then
  service mariadb start >/dev/null
fi
mysql <<'SQL'
CREATE DATABASE IF NOT EXISTS app_db;
CREATE USER IF NOT EXISTS 'app_user'@'%' IDENTIFIED BY 'YOUR_PASSWORD';
CREATE USER IF NOT EXISTS 'app_user'@'localhost' IDENTIFIED BY 'YOUR_PASSWORD';
CREATE USER IF NOT EXISTS '<db_user>'@'%' IDENTIFIED BY '<db_password>';
CREATE USER IF NOT EXISTS '<db_user>'@'localhost' IDENTIFIED BY '<db_password>';
GRANT ALL ON app_db.* TO 'app_user'@'%', 'app_user'@'localhost', '<db_user>'@'%', '<db_user>'@'localhost';
SQL
mysql app_db < src/db/schema.sql

# CUPS with a PDF queue as the default printer.
if ! lpstat -r >/dev/null 2>&1 || lpstat -r | grep -q "not running"; then
  service cups start >/dev/null 2>&1 || cupsd
  sleep 1
fi
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null || lpadmin -p PDF -E -v cups-pdf:/ -m everywhere 2>/dev/null || true
lpadmin -d PDF >/dev/null 2>&1 || true

# A Windows user always has a desktop folder; Mono's file dialogs fall back to it and complain when it is missing.
mkdir -p "$HOME/Desktop"

# Both Run keys exist on Windows; in Mono's registry a key is a folder.
for k in "$HOME/.mono/registry/CurrentUser" "/etc/mono/registry/LocalMachine"; do
  mkdir -p "$k/software/microsoft/windows/currentversion/run"
done

dotnet build src/Dorrevel.vbproj -nologo -v q
