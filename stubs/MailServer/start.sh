#!/usr/bin/env bash
# Starts the mail server stand-in (not a real mail server) on 127.0.0.1: each mail it takes is
# written to DIR/<n>.eml (see MailServer.vb); nothing is sent on.
# Usage: start.sh DIR [port]   (port 25 needs root; the tests use another, set in their app config)
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
exe="$here/bin/Debug/net48/MailServer.exe"
[ -f "$exe" ] || dotnet build "$here/MailServer.vbproj" -nologo -v q
exec mono "$exe" "$1" "${2:-25}"
