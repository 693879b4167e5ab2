#!/usr/bin/env bash
# Starts every stand-in the client talks to, all on 127.0.0.1, with their data under DIR:
# SQL Server (14330), DocGen service (18080), update server (18081), WorkSmart (18083),
# phone system (18084), card-payment gateway (18085), a mail server (25, writing each mail to DIR/mail/<n>.eml)
# and the print-to-file queue OTIIS_File (CUPS, writing to DIR/print/otiis.prn).
# Usage: start-all.sh [DIR]   (default /tmp/otiis-standins); start-all.sh stop [DIR] stops them.
here="$(cd "$(dirname "$0")" && pwd)"
if [ "$1" = stop ]; then
  dir="${2:-/tmp/otiis-standins}"
  [ -f "$dir/pids" ] && kill $(cat "$dir/pids") 2>/dev/null; rm -f "$dir/pids"
  "$here/SqlServer/stop.sh" "$dir/db"; exit 0
fi
dir="${1:-/tmp/otiis-standins}"; mkdir -p "$dir"
"$here/SqlServer/start.sh" "$dir/db" || exit 1
start() { name=$1; shift; "$@" > "$dir/$name.log" 2>&1 & echo $! >> "$dir/pids"; }
start DocGenServer "$here/DocGenServer/start.sh" "$dir/docgen" 18080
start UpdateServer "$here/UpdateServer/start.sh" 18081
start WorkSmart "$here/WorkSmart/start.sh" "$dir/worksmart" 18083
start PhoneSystem "$here/PhoneSystem/start.sh" "$dir/phone" 18084
start PaymentGateway "$here/PaymentGateway/start.sh" 18085
"$here/PrintQueue/start.sh" "$dir/print" > "$dir/print.log" 2>&1
start MailServer "$here/MailServer/start.sh" "$dir/mail" 25
for port in 18080 18081 18083 18084 18085 25; do
  for i in $(seq 100); do (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.2; done
done
