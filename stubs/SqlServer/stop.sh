#!/bin/bash
# Stops the SQL Server stand-in started by start.sh [DIR]: the TDS listener, then the private MariaDB.
dir=${1:-/tmp/otiisdb}
[ -f "$dir/listener.pid" ] && kill "$(cat "$dir/listener.pid")" 2>/dev/null; rm -f "$dir/listener.pid"
if [ -f "$dir/mariadb.pid" ]; then
  pid=$(cat "$dir/mariadb.pid"); kill "$pid" 2>/dev/null
  for i in $(seq 60); do kill -0 "$pid" 2>/dev/null || break; sleep 0.5; done
fi
