#!/usr/bin/env bash
# Starts/stops the test database for CytaTra: MariaDB on 127.0.0.1:3307 (data outside the repo)
# loaded from src/Database/*.sql, and the SQL Server stand-in (TDS) on 127.0.0.1:1433.
# Usage: db.sh start|stop|status    Env: CYTATRA_DB_DIR (default /tmp/cytatra-db),
#        CYTATRA_DB_PORT (3307), CYTATRA_TDS_PORT (1433).
set -euo pipefail
HERE="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
ROOT="$(cd "$HERE/../.." && pwd)"
DATA="${CYTATRA_DB_DIR:-/tmp/cytatra-db}"
DBPORT="${CYTATRA_DB_PORT:-3307}"
TDSPORT="${CYTATRA_TDS_PORT:-1433}"
SOCK="$DATA/mariadb.sock"
BUILD="$DATA/standin"
DB=dbfentelin

sql() { mariadb --protocol=socket -S "$SOCK" -uroot "$@"; }

port_open() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }

wait_port() { for _ in $(seq 1 120); do port_open "$1" && return 0; sleep 0.5; done; echo "port $1 does not answer" >&2; return 1; }

start() {
  mkdir -p "$DATA"
  if [ ! -f "$DATA/mariadb.pid" ] || ! kill -0 "$(cat "$DATA/mariadb.pid")" 2>/dev/null; then
    if [ ! -d "$DATA/data/mysql" ]; then
      mariadb-install-db --no-defaults --user=root --datadir="$DATA/data" --auth-root-authentication-method=normal \
        --skip-test-db --lower-case-table-names=1 > "$DATA/install.log" 2>&1
    fi
    /usr/sbin/mariadbd --no-defaults --user=root --datadir="$DATA/data" --socket="$SOCK" \
      --bind-address=127.0.0.1 --port="$DBPORT" --pid-file="$DATA/mariadb.pid" \
      --lower-case-table-names=1 --sql-mode=MSSQL --character-set-server=utf8mb4 \
      --collation-server=utf8mb4_general_ci --log-error="$DATA/mariadb.err" --skip-log-bin \
      --innodb-buffer-pool-size=64M > /dev/null 2>&1 &
    wait_port "$DBPORT"
  fi
  sql -e "DROP DATABASE IF EXISTS $DB; CREATE DATABASE $DB CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
    CREATE USER IF NOT EXISTS 'cytatra'@'%' IDENTIFIED BY 'cytatra';
    CREATE USER IF NOT EXISTS 'cytatra'@'localhost' IDENTIFIED BY 'cytatra';
    GRANT ALL PRIVILEGES ON $DB.* TO 'cytatra'@'%'; GRANT ALL PRIVILEGES ON $DB.* TO 'cytatra'@'localhost';
    SET GLOBAL log_bin_trust_function_creators=1; FLUSH PRIVILEGES;"
  shopt -s nullglob
  local failed=0
  for f in "$ROOT"/src/Database/*.sql; do
    echo "loading $(basename "$f")"
    sql --force --default-character-set=utf8mb4 "$DB" < "$f" || failed=1
  done
  [ "$failed" = 0 ] || echo "db.sh: some statements of src/Database failed (see above)" >&2
  if [ ! -f "$DATA/standin.pid" ] || ! kill -0 "$(cat "$DATA/standin.pid")" 2>/dev/null; then
    dotnet build -c Release "$HERE/SqlServerStandIn.vbproj" -o "$BUILD/bin" \
      -p:BaseIntermediateOutputPath="$BUILD/obj/" -p:MSBuildProjectExtensionsPath="$BUILD/obj/" > "$DATA/build.log" 2>&1 \
      || { cat "$DATA/build.log" >&2; exit 1; }
    CYTATRA_MARIADB="Server=127.0.0.1;Port=$DBPORT" nohup dotnet "$BUILD/bin/SqlServerStandIn.dll" "$TDSPORT" \
      > "$DATA/standin.log" 2>&1 &
    echo $! > "$DATA/standin.pid"
    wait_port "$TDSPORT"
  fi
  echo "MariaDB on 127.0.0.1:$DBPORT, SQL Server stand-in on 127.0.0.1:$TDSPORT (data in $DATA)"
}

stop() {
  for p in standin mariadb; do
    if [ -f "$DATA/$p.pid" ]; then
      pid="$(cat "$DATA/$p.pid")"
      if kill "$pid" 2>/dev/null; then for _ in $(seq 1 60); do kill -0 "$pid" 2>/dev/null || break; sleep 0.5; done; fi
      rm -f "$DATA/$p.pid"
    fi
  done
  echo stopped
}

status() {
  for p in mariadb standin; do
    if [ -f "$DATA/$p.pid" ] && kill -0 "$(cat "$DATA/$p.pid")" 2>/dev/null; then echo "$p running"; else echo "$p stopped"; fi
  done
}

case "${1:-}" in
  start) start ;; stop) stop ;; status) status ;;
  *) echo "usage: $0 start|stop|status" >&2; exit 2 ;;
esac
