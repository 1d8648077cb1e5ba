#!/usr/bin/env bash
# Stands in for the POS's Oracle server (TNS alias RES_POS, schema owner SA): a private MariaDB
# instance on 127.0.0.1 in Oracle mode, data under /tmp/res_pos_mariadb_$PORT.
#   stubs/mariadb/start-db.sh           start it if it is not up (first run: install, create the
#                                       database RES_POS and user SA, load compat.sql, schema, seed)
#   stubs/mariadb/start-db.sh --reset   also drop RES_POS and load compat.sql, schema and seed anew
# RES_POS_DB_PORT picks the port (default 3307) and so the instance.
set -eu
here=$(cd "$(dirname "$0")/../.." && pwd)
port=${RES_POS_DB_PORT:-3307}
dir=/tmp/res_pos_mariadb_$port
sock=$dir/mysqld.sock
db=$here/004_RestaurantPOSFPayBill/db

# One caller at a time (test runs may start it together).
exec 9>"$dir.lock"
flock 9

sql() { mariadb --no-defaults -uroot --socket="$sock" --default-character-set=utf8mb4 "$@"; }
up() { mariadb-admin --no-defaults -uroot --socket="$sock" ping >/dev/null 2>&1; }

load() {
  # A transaction left open (by a failed test, say) would hold the drop up: end its connection.
  for id in $(sql -N -e "SELECT trx_mysql_thread_id FROM information_schema.INNODB_TRX"); do
    sql -e "KILL $id" || true
  done
  sql -e "SET SESSION lock_wait_timeout = 20; DROP DATABASE IF EXISTS RES_POS; CREATE DATABASE RES_POS;"
  for f in "$here/stubs/mariadb/compat.sql" "$db/schema.sql" "$db/seed.sql"; do
    if [ -f "$f" ]; then sql RES_POS < "$f"; fi
  done
  echo "$files" > "$dir/loaded"
}

if [ ! -d "$dir/data" ]; then
  mkdir -p "$dir"
  cat > "$dir/my.cnf" <<CNF
[mysqld]
datadir=$dir/data
socket=$sock
pid-file=$dir/mysqld.pid
log-error=$dir/error.log
port=$port
bind-address=127.0.0.1
skip-name-resolve
sql_mode=ORACLE,EMPTY_STRING_IS_NULL,NO_BACKSLASH_ESCAPES
lower_case_table_names=1
character-set-server=utf8mb4
collation-server=utf8mb4_bin
innodb_buffer_pool_size=32M
innodb_log_file_size=16M
CNF
  mariadb-install-db --defaults-file="$dir/my.cnf" --user="$(id -un)" \
    --auth-root-authentication-method=normal --skip-test-db >"$dir/install.log" 2>&1
fi

if ! up; then
  setsid mariadbd --defaults-file="$dir/my.cnf" --user="$(id -un)" </dev/null >/dev/null 2>&1 9>&- &
  pid=$!
  for _ in $(seq 1 300); do up && break; kill -0 $pid 2>/dev/null || break; sleep 0.1; done
  up || { echo "start-db.sh: MariaDB did not start, see $dir/error.log" >&2; exit 1; }
fi

# What was loaded: a changed compat.sql, schema or seed (another checkout, say) is loaded anew.
files=$(cat "$here/stubs/mariadb/compat.sql" "$db/schema.sql" "$db/seed.sql" 2>/dev/null | md5sum)
if [ ! -f "$dir/loaded" ]; then
  sql -e "CREATE USER IF NOT EXISTS SA@'%' IDENTIFIED BY 'YOUR_PASSWORD';
          CREATE USER IF NOT EXISTS SA@localhost IDENTIFIED BY 'YOUR_PASSWORD';
          GRANT ALL ON *.* TO SA@'%'; GRANT ALL ON *.* TO SA@localhost;"
  load
elif [ "${1:-}" = "--reset" ] || [ "$(cat "$dir/loaded")" != "$files" ]; then
  load
fi
