#!/usr/bin/env bash
# Starts the WorkSmart stand-in: a small stand-in for the WorkSmart call-answering service (not the
# real one) that keeps each extension's organisation and contacts in a store folder on 127.0.0.1.
# Usage: start.sh [store-dir] [port]
# The client's AppSetting WorkSmartService then points at http://127.0.0.1:PORT/
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
store="${1:-$here/store}"; port="${2:-18083}"
exe="$here/bin/Debug/net48/WorkSmart.exe"
[ -f "$exe" ] || dotnet build "$here/WorkSmart.vbproj" -nologo -v q
mkdir -p "$store"
exec mono "$exe" "http://127.0.0.1:$port/" "$store"
