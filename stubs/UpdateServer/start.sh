#!/usr/bin/env bash
# Stand-in for the O.T.I.I.S update web server (the updater's Base_Url): serves on 127.0.0.1
#   /          VersionInfo.xml with a newer release, setup.exe, and a directory listing in the IIS
#              style (date, time, size, link) from which the updater reads the setup file's size
#   /uptodate/ the same with the version the installed client has
# Usage: start.sh [PORT]   (default 18081; runs in the foreground, so start it with & when needed)
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
port="${1:-18081}"
root="${UPDATE_SERVER_ROOT:-${TMPDIR:-/tmp}/otiis-update-server}"
dotnet build "$here/setup/Setup.vbproj" -nologo -v q -o "$root/bin" >/dev/null
rm -rf "$root/www"
for dir in "" uptodate/; do
  mkdir -p "$root/www/$dir"
  cp "$here/${dir}VersionInfo.xml" "$root/bin/setup.exe" "$root/www/$dir"
  {
    echo "<html><head><title>127.0.0.1 - /$dir</title></head><body><H1>127.0.0.1 - /$dir</H1><hr><pre>"
    for f in "$root/www/$dir"*.*; do
      [ "$(basename "$f")" = index.html ] && continue
      echo "$(date -r "$f" '+%m/%d/%Y %l:%M %p') $(printf '%12d' "$(stat -c %s "$f")") <A HREF=\"/$dir$(basename "$f")\">$(basename "$f")</A><br>"
    done
    echo "</pre><hr></body></html>"
  } > "$root/www/${dir}index.html"
done
exec python3 -m http.server "$port" --bind 127.0.0.1 --directory "$root/www"
