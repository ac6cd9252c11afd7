#!/usr/bin/env bash
# Starts, each only where it is not running yet, what the program needs on this machine:
# Xvfb where there is no display; MariaDB, standing in for SQL Server, on 127.0.0.1:13306 with
# its data under .data/ and the schema files that ship with the code; and the settlement
# service stand-in on localhost:18080 (build first). Source it: it exports DISPLAY.
top=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
data="$top/.data"
sock="$data/mysql.sock"
mkdir -p "$data"
if [ -z "${DISPLAY:-}" ]; then
  export DISPLAY=:99
  pgrep -f "Xvfb :99" >/dev/null || { Xvfb :99 -screen 0 1280x1024x24 >"$data/xvfb.log" 2>&1 & sleep 1; }
fi
if ! mariadb-admin --socket="$sock" ping >/dev/null 2>&1; then
  fresh=
  if [ ! -d "$data/mysql/mysql" ]; then
    mariadb-install-db --user=root --datadir="$data/mysql" >"$data/install.log" 2>&1 || { cat "$data/install.log"; exit 1; }
    fresh=1
  fi
  mariadbd --user=root --datadir="$data/mysql" --socket="$sock" --pid-file="$data/mysql.pid" \
    --bind-address=127.0.0.1 --port=13306 --sql-mode=MSSQL --lower-case-table-names=1 \
    --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci >"$data/mysql.log" 2>&1 &
  for _ in $(seq 60); do mariadb-admin --socket="$sock" ping >/dev/null 2>&1 && break; sleep 1; done
  if [ -n "$fresh" ]; then
    mariadb --socket="$sock" -e "CREATE DATABASE member; CREATE USER 'member'@'127.0.0.1' IDENTIFIED BY 'member'; GRANT ALL ON member.* TO 'member'@'127.0.0.1';"
    cat "$top"/*/sql/*.sql | mariadb --socket="$sock" member
  fi
fi
service="$top/stubs/SettleService/bin/Debug/net48/SettleService.exe"
if [ -f "$service" ] && ! pgrep -f SettleService.exe >/dev/null; then
  mono "$service" >"$data/settle.log" 2>&1 &
  for _ in $(seq 30); do grep -q listening "$data/settle.log" && break; sleep 0.5; done
fi
