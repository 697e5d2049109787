#!/bin/bash
# Stand-in for the program's web server: a private MariaDB (socket only) with db/schema.sql loaded fresh,
# and PHP's built-in server on 127.0.0.1 with router.php. Prints the Domain to use.
# Usage: start.sh | start.sh stop      Env: ZALNONEX_PORT (8787), ZALNONEX_RUN_DIR (/tmp/zalnonex-server)
set -e
HERE=$(cd "$(dirname "$0")" && pwd)
SCHEMA=$HERE/../../db/schema.sql
PORT=${ZALNONEX_PORT:-8787}
RUN=${ZALNONEX_RUN_DIR:-/tmp/zalnonex-server}
SOCK=$RUN/mysqld.sock
SQL="mariadb --no-defaults --socket=$SOCK -uroot"

stop_pid() { # ends the process whose id this script recorded in $1
  [ -f "$1" ] || return 0
  local pid; pid=$(cat "$1")
  if grep -qa -e mariadbd -e php "/proc/$pid/cmdline" 2>/dev/null && kill "$pid"; then
    for _ in $(seq 100); do kill -0 "$pid" 2>/dev/null || break; sleep 0.2; done
  fi
  rm -f "$1"
}
stop_pid "$RUN/php.pid"
stop_pid "$RUN/mysqld.pid"
if [ "$1" = stop ]; then echo "stopped"; exit 0; fi

mkdir -p "$RUN/storage"
if [ ! -d "$RUN/db/mysql" ]; then
  mariadb-install-db --no-defaults --user="$(id -un)" --datadir="$RUN/db" \
    --auth-root-authentication-method=normal >"$RUN/install.log" 2>&1
fi
nohup mariadbd --no-defaults --user="$(id -un)" --datadir="$RUN/db" --socket="$SOCK" --skip-networking \
  --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
  --log-error="$RUN/mysqld.log" >/dev/null 2>&1 &
echo $! >"$RUN/mysqld.pid"
for _ in $(seq 150); do $SQL -e 'SELECT 1' >/dev/null 2>&1 && break; sleep 0.2; done
$SQL -e 'DROP DATABASE IF EXISTS simpeg; CREATE DATABASE simpeg CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci'
$SQL simpeg <"$SCHEMA"

ZALNONEX_DB_SOCKET=$SOCK ZALNONEX_STORAGE=$RUN/storage nohup php -d upload_max_filesize=64M -d post_max_size=64M \
  -S "127.0.0.1:$PORT" -t "$HERE" "$HERE/router.php" >"$RUN/php.log" 2>&1 &
echo $! >"$RUN/php.pid"
DOMAIN="http://127.0.0.1:$PORT/simpeg_app/"
for _ in $(seq 100); do curl -fs "${DOMAIN}date.php" >/dev/null && break; sleep 0.2; done
curl -fs "${DOMAIN}date.php" >/dev/null || { echo "server did not answer, see $RUN/*.log" >&2; exit 1; }
echo "$DOMAIN"
