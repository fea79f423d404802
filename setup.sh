#!/usr/bin/env bash
# Prepares this machine (as root) for Konstruktion: packages, MariaDB with the schema and seed data
# of db/konstruktion.sql, the code's host names on 127.0.0.1, and the FTP server for the standards'
# PDFs. Running it again only starts what is not running.
set -e
cd "$(dirname "$0")"

if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v mysqld_safe >/dev/null ||
   ! /usr/bin/python3 -c 'import pyftpdlib' 2>/dev/null; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb mariadb-server python3-pyftpdlib
fi

if ! mysql -e 'select 1' >/dev/null 2>&1; then
  mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
  setsid mysqld_safe >/dev/null 2>&1 < /dev/null &
  for i in $(seq 60); do mysql -e 'select 1' >/dev/null 2>&1 && break; sleep 1; done
fi
if ! mysql -e 'use db_konstruktion' 2>/dev/null; then
  mysql < db/konstruktion.sql
fi

for host in mysql.hosting.example mysql.konstruktion.example mysql.example mysql.host.example \
            db-server.example mysql.werkstoffe.example files.example; do
  grep -q "[[:space:]]$host\$" /etc/hosts || echo "127.0.0.1 $host" >> /etc/hosts
done

# The server works on a copy, so that uploads change no file of the checkout.
FTP_ROOT=/srv/konstruktion-ftp
mkdir -p $FTP_ROOT/normen
cp -n db/ftp/normen/*.pdf $FTP_ROOT/normen/
if ! pgrep -f 'pyftpdlib -p 21' >/dev/null; then
  setsid /usr/bin/python3 -m pyftpdlib -p 21 -u FTP_USER -P FTP_PASSWORD -d $FTP_ROOT -w \
    >/var/log/konstruktion-ftp.log 2>&1 < /dev/null &
  sleep 1
fi
