#!/bin/bash
# Starts a private MariaDB for NORRIREX (Debian's mariadb-server) and loads db/schema.sql and
# db/seed.sql, fresh, into every database named by DATABASE_ACCOUNT in src/CFG_MULTISERVER.INI.
# Data folder: $NORRIREX_DB_DIR (default /tmp/norrirex-db); port: $MARIADB_PORT (default 3306),
# 127.0.0.1 only; user root, no password. Stop with db/stop.sh.
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
DIR="${NORRIREX_DB_DIR:-/tmp/norrirex-db}"
PORT="${MARIADB_PORT:-3306}"
INI="$HERE/../src/CFG_MULTISERVER.INI"
SOCK="$DIR/mysqld.sock"
PIDFILE="$DIR/mysqld.pid"
MYSQL=(mysql --no-defaults --protocol=socket -S "$SOCK" -u root --default-character-set=utf8mb4)

mkdir -p "$DIR"
if [ ! -d "$DIR/data/mysql" ]; then
  mysql_install_db --no-defaults --auth-root-authentication-method=normal \
    --datadir="$DIR/data" --user=root > "$DIR/install.log" 2>&1
fi

if [ -f "$PIDFILE" ] && kill -0 "$(cat "$PIDFILE")" 2>/dev/null; then
  echo "MariaDB already running (pid $(cat "$PIDFILE"))"
else
  setsid mysqld --no-defaults --datadir="$DIR/data" --user=root \
    --bind-address=127.0.0.1 --port="$PORT" --socket="$SOCK" --pid-file="$PIDFILE" \
    --lower-case-table-names=1 --sql-mode=MSSQL \
    --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
    --log-error="$DIR/error.log" < /dev/null > /dev/null 2>&1 &
fi

for i in $(seq 1 60); do
  "${MYSQL[@]}" -e "SELECT 1" > /dev/null 2>&1 && break
  if [ "$i" = 60 ]; then echo "MariaDB did not answer; see $DIR/error.log" >&2; exit 1; fi
  sleep 0.5
done

if [ -f "$INI" ]; then
  DBS=$(grep -i '^ *DATABASE_ACCOUNT *=' "$INI" | sed 's/^[^=]*= *//; s/[[:space:]]*$//' | sort -u)
else
  echo "No $INI: using CS_ACCOUNT_EVDANO, loginForm's default" >&2
  DBS=CS_ACCOUNT_EVDANO
fi

for DB in $DBS; do
  "${MYSQL[@]}" -e "DROP DATABASE IF EXISTS \`$DB\`; CREATE DATABASE \`$DB\` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;"
  "${MYSQL[@]}" "$DB" < "$HERE/schema.sql"
  "${MYSQL[@]}" "$DB" < "$HERE/seed.sql"
  echo "Loaded $DB on 127.0.0.1:$PORT"
done
