#!/bin/bash
# Stops the private MariaDB that db/start.sh started (by its pid file); the data folder stays.
DIR="${NORRIREX_DB_DIR:-/tmp/norrirex-db}"
PIDFILE="$DIR/mysqld.pid"
[ -f "$PIDFILE" ] || { echo "MariaDB not running"; exit 0; }
PID="$(cat "$PIDFILE")"
kill "$PID" 2>/dev/null
for i in $(seq 1 60); do
  kill -0 "$PID" 2>/dev/null || { echo "MariaDB stopped"; exit 0; }
  sleep 0.5
done
echo "MariaDB (pid $PID) did not stop" >&2
exit 1
