#!/usr/bin/env bash
# Starts MariaDB for Prirolio on 127.0.0.1 (unless a server already answers on the port) and creates the
# databases, schema and seed when absent; the procedures are (re)loaded on every run. Installs nothing.
# Env: PRIROLIO_DB_DIR (data folder, default ~/.prirolio-db), PRIROLIO_DB_PORT (3306),
#      PRIROLIO_DB_ROOT_USER / PRIROLIO_DB_ROOT_PASSWORD (only for a server this script did not start).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dir=${PRIROLIO_DB_DIR:-$HOME/.prirolio-db}
port=${PRIROLIO_DB_PORT:-3306}
case $port in (*[!0-9]*|'') echo "PRIROLIO_DB_PORT must be a number" >&2; exit 1;; esac
sock=$dir/mysqld.sock
rootuser=${PRIROLIO_DB_ROOT_USER:-root}
rootpw=${PRIROLIO_DB_ROOT_PASSWORD:-}
sysdb=prirolio_system opsdb=prirolio_operations
appuser=prirolio apppw=prirolio-db

alive() { mariadb-admin --protocol=TCP -h127.0.0.1 -P"$port" --connect-timeout=2 ping >/dev/null 2>&1; }

if ! alive; then
  command -v mariadbd >/dev/null || { echo "mariadbd not found (apt-get install mariadb-server)" >&2; exit 1; }
  mkdir -p "$dir"
  cat > "$dir/my.cnf" <<CNF
[mariadbd]
datadir=$dir/data
socket=$sock
pid-file=$dir/mariadbd.pid
log-error=$dir/mariadbd.err
bind-address=127.0.0.1
port=$port
lower_case_table_names=1
character-set-server=utf8mb4
collation-server=utf8mb4_general_ci
CNF
  if [ ! -d "$dir/data/mysql" ]; then
    mariadb-install-db --defaults-file="$dir/my.cnf" --user="$(id -un)" \
      --auth-root-authentication-method=normal --skip-test-db >"$dir/install.log" 2>&1 \
      || { cat "$dir/install.log" >&2; exit 1; }
  fi
  nohup mariadbd --defaults-file="$dir/my.cnf" --user="$(id -un)" >/dev/null 2>&1 &
  for _ in $(seq 1 60); do alive && break; sleep 1; done
  alive || { echo "MariaDB did not start; see $dir/mariadbd.err" >&2; exit 1; }
  rootpw=
fi

# A server this script started is reached through its socket as root; another one with PRIROLIO_DB_ROOT_PASSWORD over
# TCP, else as root through the default socket (Debian's unix_socket login), else as root over TCP without a password.
if [ -S "$sock" ] && [ -f "$dir/mariadbd.pid" ] && kill -0 "$(cat "$dir/mariadbd.pid")" 2>/dev/null; then
  sql() { mariadb --socket="$sock" -uroot --default-character-set=utf8mb4 "$@"; }
elif [ -z "$rootpw" ] && mariadb -u"$rootuser" -e "SELECT 1" >/dev/null 2>&1 &&
     [ "$(mariadb -u"$rootuser" -N -e "SELECT @@port")" = "$port" ]; then
  sql() { mariadb -u"$rootuser" --default-character-set=utf8mb4 "$@"; }
else
  sql() { MYSQL_PWD=$rootpw mariadb --protocol=TCP -h127.0.0.1 -P"$port" -u"$rootuser" --default-character-set=utf8mb4 "$@"; }
fi

lctn=$(sql -N -e "SELECT @@lower_case_table_names")
[ "$lctn" = 1 ] || echo "warning: this server runs with lower_case_table_names=$lctn (Prirolio's SQL needs 1)" >&2

has_db() { [ "$(sql -N -e "SELECT COUNT(*) FROM information_schema.SCHEMATA WHERE SCHEMA_NAME='$1'")" = 1 ]; }

if ! has_db $sysdb; then
  sql -e "CREATE DATABASE $sysdb"
  { sql $sysdb < "$here/system.sql" && sql $sysdb < "$here/seed_system.sql" &&
    sql $sysdb -e "UPDATE Instance SET InstanceServer='127.0.0.1', InstancePort=$port"; } ||
    { sql -e "DROP DATABASE $sysdb"; exit 1; }
fi
if ! has_db $opsdb; then
  sql -e "CREATE DATABASE $opsdb"
  sql $opsdb < "$here/operations.sql" || { sql -e "DROP DATABASE $opsdb"; exit 1; }
fi
# Every registered instance (the seeded ones, and clients added by Create New Client) has its company database.
instdbs=$(sql -N $sysdb -e "SELECT InstanceId FROM Instance WHERE InstanceId REGEXP '^[a-z0-9_]+\$'")
for instdb in $instdbs; do
  if ! has_db $instdb; then
    sql -e "CREATE DATABASE $instdb"
    { sql $instdb < "$here/instance.sql" && sql $instdb < "$here/procedures.sql" && sql $instdb < "$here/seed_instance.sql"; } ||
      { sql -e "DROP DATABASE $instdb"; exit 1; }
  else
    sql $instdb < "$here/procedures.sql"
  fi
done

for h in localhost 127.0.0.1 '%'; do
  sql -e "CREATE USER IF NOT EXISTS '$appuser'@'$h' IDENTIFIED BY '$apppw'"
  for d in $sysdb $opsdb $instdbs; do sql -e "GRANT ALL PRIVILEGES ON \`$d\`.* TO '$appuser'@'$h'"; done
done
sql -e "FLUSH PRIVILEGES"
echo "MariaDB on 127.0.0.1:$port; databases $sysdb, $opsdb," $instdbs"; login $appuser"
