#!/usr/bin/env bash
# Starts a private MariaDB for the data layer (port 3307, user renbevio/renbevio)
# and loads the schema of each database kind. Running it again is harmless.
set -e
export PATH="$PATH:/usr/sbin:/sbin"
D="${RENBEVIO_DB_DIR:-/tmp/renbevio-db}"
SCHEMA="$(cd "$(dirname "$0")/../RenbeVio.Accounting.DataEntities/schema" && pwd)"
SQL=(mariadb -uroot --socket="$D/sock")

if ! command -v mariadbd >/dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mariadb-server
fi

mkdir -p "$D"
if [ -f "$D/pid" ] && kill -0 "$(cat "$D/pid")" 2>/dev/null; then
    echo "MariaDB already running from $D (pid $(cat "$D/pid"))"
else
    if [ ! -d "$D/mysql" ]; then
        mariadb-install-db --user=root --datadir="$D" --auth-root-authentication-method=normal \
            >"$D/install.log" 2>&1 || { cat "$D/install.log" >&2; exit 1; }
    fi
    mariadbd --no-defaults --datadir="$D" --socket="$D/sock" --port=3307 --bind-address=127.0.0.1 \
        --user=root --old-mode=NO_NULL_COLLATION_IDS \
        --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
        </dev/null >"$D/log" 2>&1 &
    echo $! >"$D/pid"
    for i in $(seq 60); do
        "${SQL[@]}" -e 'SELECT 1' >/dev/null 2>&1 && break
        if ! kill -0 "$(cat "$D/pid")" 2>/dev/null || [ "$i" = 60 ]; then
            echo "MariaDB did not start; see $D/log:" >&2
            tail -n 20 "$D/log" >&2
            exit 1
        fi
        sleep 1
    done
    echo "MariaDB started from $D (pid $(cat "$D/pid")), port 3307"
fi

for host in 127.0.0.1 localhost; do
    "${SQL[@]}" -e "CREATE USER IF NOT EXISTS 'renbevio'@'$host'
        IDENTIFIED VIA mysql_native_password USING PASSWORD('renbevio');
        GRANT ALL PRIVILEGES ON *.* TO 'renbevio'@'$host';"
done
for db in AccountDB DAAdmin DAAssistant DACompany; do
    "${SQL[@]}" -e "CREATE DATABASE IF NOT EXISTS \`$db\` CHARACTER SET utf8mb4"
    "${SQL[@]}" "$db" <"$SCHEMA/$db.sql"
done
echo "Databases AccountDB, DAAdmin, DAAssistant, DACompany ready"
