#!/usr/bin/env bash
# Brings up what the program and its tests talk to, each only if it is not running yet:
# PostgreSQL on 127.0.0.1 with the briterio and users databases, the CUPS-PDF printer as the
# default printer, an FTP server on 127.0.0.1 (user briterio, password briterio), and an SMTP
# server on 127.0.0.1:25 that writes each mail it receives to /var/lib/briterio/smtp.log.
set -e
here=$(cd "$(dirname "$0")" && pwd)
pgbin=$(ls -d /usr/lib/postgresql/*/bin | tail -n 1)
pgdata=/var/lib/briterio/pgdata
ftproot=/var/lib/briterio/ftp

if [ ! -s "$pgdata/PG_VERSION" ]; then
  mkdir -p "$pgdata" && chown postgres "$pgdata"
  runuser -u postgres -- "$pgbin/initdb" -D "$pgdata" -A trust -U postgres >/dev/null
  echo "datestyle = 'iso, dmy'" >> "$pgdata/postgresql.conf"
fi
if ! runuser -u postgres -- "$pgbin/pg_ctl" -D "$pgdata" status >/dev/null; then
  runuser -u postgres -- "$pgbin/pg_ctl" -D "$pgdata" -l "$pgdata/log" -w -o "-c listen_addresses=127.0.0.1 -p 5433 -k /tmp" start >/dev/null
fi
for db in briterio users; do
  if ! psql -h 127.0.0.1 -p 5433 -U postgres -Atc "select 1 from pg_database where datname='$db'" | grep -q 1; then
    createdb -h 127.0.0.1 -p 5433 -U postgres "$db"
    schema=schema.sql; [ "$db" = users ] && schema=users.sql
    psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -p 5433 -U postgres -d "$db" -f "$here/WindowsApplication1/src/db/$schema" -f "$here/stubs/jet_functions.sql"
  fi
done

if ! pgrep -x cupsd >/dev/null; then cupsd; fi
for i in $(seq 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF

mkdir -p "$ftproot"
if ! pgrep -f "pyftpdlib -i 127.0.0.1" >/dev/null; then
  nohup /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -w -u briterio -P briterio -d "$ftproot" >/var/lib/briterio/ftp.log 2>&1 &
  for i in $(seq 20); do (exec 3<>/dev/tcp/127.0.0.1/21) 2>/dev/null && break; sleep 0.5; done
fi

if ! pgrep -f "smtpd -n -c DebuggingServer" >/dev/null; then
  nohup /usr/bin/python3 -u -W ignore -m smtpd -n -c DebuggingServer 127.0.0.1:25 >>/var/lib/briterio/smtp.log 2>&1 &
  for i in $(seq 20); do (exec 3<>/dev/tcp/127.0.0.1/25) 2>/dev/null && break; sleep 0.5; done
fi
