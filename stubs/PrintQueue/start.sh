#!/usr/bin/env bash
# Stand-in for the office's printer: a CUPS (Debian's cups) print-to-file queue OTIIS_File, made the
# default printer, that writes every job unchanged to DIR/otiis.prn (each job replaces the last).
# Usage: start.sh [DIR=/tmp/otiis-print]
here="$(cd "$(dirname "$0")" && pwd)"
dir="${1:-/tmp/otiis-print}"; mkdir -p "$dir"; chmod 777 "$dir"
grep -q '^FileDevice Yes' /etc/cups/cups-files.conf || { echo 'FileDevice Yes' >> /etc/cups/cups-files.conf; pkill -x cupsd; sleep 1; }
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.2; done
lpadmin -p OTIIS_File -E -v "file://$dir/otiis.prn" -P "$here/otiis-file.ppd" && lpadmin -d OTIIS_File
