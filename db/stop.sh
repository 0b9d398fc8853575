#!/usr/bin/env bash
# Stops the MariaDB that db/start.sh started from $RENBEVIO_DB_DIR.
set -e
D="${RENBEVIO_DB_DIR:-/tmp/renbevio-db}"
if [ -f "$D/pid" ] && kill -0 "$(cat "$D/pid")" 2>/dev/null; then
    pid="$(cat "$D/pid")"
    kill "$pid"
    for i in $(seq 60); do
        kill -0 "$pid" 2>/dev/null || break
        sleep 1
    done
    if kill -0 "$pid" 2>/dev/null; then
        echo "MariaDB (pid $pid) did not stop" >&2
        exit 1
    fi
    echo "MariaDB (pid $pid) stopped"
else
    echo "MariaDB is not running from $D"
fi
rm -f "$D/pid"
