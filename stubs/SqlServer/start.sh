#!/bin/bash
# Starts the SQL Server stand-in: a private MariaDB (its own datadir under DIR, socket there, port 3307 on
# 127.0.0.1) holding TELTELIN_OTIIS and TELTELIN_WEB with the schema of database/*.sql (loaded in name order
# when the databases are first made), then the TDS listener on 127.0.0.1:14330 in the background.
# Usage: start.sh [DIR]   (DIR defaults to /tmp/otiisdb; stop with stop.sh [DIR])
set -e
here=$(cd "$(dirname "$0")" && pwd); root=$(cd "$here/../.." && pwd)
dir=${1:-/tmp/otiisdb}; port=${SQLSERVER_PORT:-14330}; myport=${MARIADB_PORT:-3307}
mkdir -p "$dir"; dir=$(cd "$dir" && pwd)
sql() { mariadb --protocol=socket --socket="$dir/mysql.sock" -uroot "$@"; }
up() { (exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null; }
if ! up "$myport"; then
  [ -d "$dir/data/mysql" ] || mariadb-install-db --user=root --datadir="$dir/data" --auth-root-authentication-method=normal \
    --skip-test-db >"$dir/install.log" 2>&1
  mariadbd --no-defaults --user=root --datadir="$dir/data" --socket="$dir/mysql.sock" --port="$myport" \
    --bind-address=127.0.0.1 --pid-file="$dir/mariadb.pid" --log-error="$dir/mariadb.err" --skip-log-bin \
    --lower-case-table-names=1 --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
    --sql-mode=STRICT_TRANS_TABLES,ERROR_FOR_DIVISION_BY_ZERO,NO_ENGINE_SUBSTITUTION \
    >"$dir/mariadbd.out" 2>&1 </dev/null &
  for i in $(seq 60); do up "$myport" && sql -e "SELECT 1" >/dev/null 2>&1 && break; sleep 0.5; done
fi
for db in TELTELIN_OTIIS TELTELIN_WEB; do
  if [ -z "$(sql -N -e "SHOW DATABASES LIKE '$db'")" ]; then new=1; sql -e "CREATE DATABASE $db"; fi
done
if [ -n "$new" ]; then
  for f in "$root"/database/*.sql; do
    [ -f "$f" ] || continue; echo "loading $f"
    sql TELTELIN_OTIIS < "$f" || { sql -e "DROP DATABASE TELTELIN_OTIIS; DROP DATABASE TELTELIN_WEB"; exit 1; }
  done
fi
dll="$here/bin/SqlServerStandIn.dll"
dotnet build "$here/SqlServer.vbproj" -c Release -o "$here/bin" -v q -nologo >"$dir/build.log" 2>&1 || { cat "$dir/build.log"; exit 1; }
if ! up "$port"; then
  nohup dotnet "$dll" --port "$port" --mariadb "Server=127.0.0.1;Port=$myport;User ID=root;Password=" \
    >"$dir/listener.log" 2>&1 </dev/null &
  echo $! >"$dir/listener.pid"
  for i in $(seq 60); do up "$port" && break; sleep 0.5; done
fi
up "$port" && echo "SQL Server stand-in on 127.0.0.1:$port (MariaDB on 127.0.0.1:$myport, $dir)"
