#!/usr/bin/env bash
# Starts the DocGen stand-in: a small stand-in for the DocGen web service (not the real one) that
# answers DocGenLib's SOAP calls on 127.0.0.1 and keeps templates, requests and job documents in a
# store folder. Usage: start.sh [store-dir] [port] [batch-delay-seconds]
# The client's AppSetting DocGenWebService then points at http://127.0.0.1:PORT/DocGenServices.asmx
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
store="${1:-$here/store}"; port="${2:-18080}"; delay="${3:-30}"
exe="$here/bin/Debug/net48/DocGenServer.exe"
[ -f "$exe" ] || dotnet build "$here/DocGenServer.vbproj" -nologo -v q
mkdir -p "$store"
exec mono "$exe" "http://127.0.0.1:$port/" "$store" "$delay"
