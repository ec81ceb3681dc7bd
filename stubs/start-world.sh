#!/bin/sh
# Stand-in for the game server's world database: starts Debian's MariaDB on 127.0.0.1:3306 with a
# data folder of its own (WORLD_DATA, default /tmp/world-mariadb) and loads world.sql anew into
# database `world`, for user root with an empty password. It offers TLS with a throwaway
# self-signed certificate made at start, as a server may.
set -e
here=$(cd "$(dirname "$0")" && pwd)
data=${WORLD_DATA:-/tmp/world-mariadb}
sock="$data/mysqld.sock"
if ! mysqladmin --socket="$sock" -uroot ping >/dev/null 2>&1; then
  rm -rf "$data"
  mkdir -p "$data"
  openssl req -x509 -newkey rsa:2048 -nodes -subj /CN=localhost -days 2 -keyout "$data.key" -out "$data.crt" >/dev/null 2>&1
  mariadb-install-db --no-defaults --user=root --datadir="$data" --auth-root-authentication-method=normal >"$data.install.log" 2>&1
  mariadbd --no-defaults --user=root --datadir="$data" --socket="$sock" --bind-address=127.0.0.1 --port=3306 --pid-file="$data/mariadbd.pid" --ssl-cert="$data.crt" --ssl-key="$data.key" >"$data.log" 2>&1 &
  for i in $(seq 60); do
    mysqladmin --socket="$sock" -uroot ping >/dev/null 2>&1 && break
    sleep 1
  done
fi
mysql --socket="$sock" -uroot -e "DROP DATABASE IF EXISTS world; CREATE DATABASE world;"
mysql --socket="$sock" -uroot world <"$here/world.sql"
