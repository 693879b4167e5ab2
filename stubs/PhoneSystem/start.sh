#!/usr/bin/env bash
# Starts the phone-system stand-in: a small stand-in for the sites' call manager and SMS gateway
# (not the real ones) that keeps phones and sent messages in a store folder on 127.0.0.1.
# Usage: start.sh [store-dir] [port]
# The client's AppSettings CallManagerService and SmsGatewayService then point at http://127.0.0.1:PORT/
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
store="${1:-$here/store}"; port="${2:-18084}"
exe="$here/bin/Debug/net48/PhoneSystem.exe"
[ -f "$exe" ] || dotnet build "$here/PhoneSystem.vbproj" -nologo -v q
mkdir -p "$store"
exec mono "$exe" "http://127.0.0.1:$port/" "$store"
