#!/bin/sh
# Starts the stand-in server (MariaDB on this machine) if it is not running, then (re)creates its databases as root:
# SmartIMSService (connections, users, service account), icenter and galsaro, with their sample rows.
set -e
HERE=$(cd "$(dirname "$0")" && pwd)
SRC="$HERE/../../src"

if ! mariadb-admin ping --silent >/dev/null 2>&1; then
  if ! service mariadb start >/dev/null 2>&1; then
    mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld 2>/dev/null || true
    (mysqld_safe >/dev/null 2>&1 &)
  fi
  i=0
  until mariadb-admin ping --silent >/dev/null 2>&1; do
    i=$((i + 1))
    if [ "$i" -gt 60 ]; then echo "MariaDB did not start" >&2; exit 1; fi
    sleep 1
  done
fi

# The program's default scripts are T-SQL style batches separated by GO lines; the client gets them without those lines.
nogo() { sed -E '/^[[:space:]]*[Gg][Oo][[:space:]]*$/d' "$1"; }

{
  cat "$HERE/SmartIMSService.sql"
  cat "$HERE/icenter.sql"
  nogo "$SRC/iLinxDefault.sql"
  cat "$HERE/icenter-procs.sql"
  cat "$HERE/icenter-sample.sql"
  cat "$HERE/galsaro.sql"
  nogo "$SRC/zenneRa_GalsaRo_Quavilor_Default.sql"
} | mariadb -u root

mkdir -p /tmp/ilinx/Import /tmp/ilinx/Export
echo "stand-in server ready on 127.0.0.1:3306 (connections ICENTER, GALSARO)"
