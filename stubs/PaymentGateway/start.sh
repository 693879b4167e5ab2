#!/usr/bin/env bash
# Starts the card-payment gateway stand-in (not the real gateway) on 127.0.0.1: it declines every
# payment but those of card numbers approved by a call (see PaymentGatewayServer.vb).
# Usage: start.sh [port]   The client's AppSetting PaymentGatewayService then points at http://127.0.0.1:PORT/
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
port="${1:-18085}"
exe="$here/bin/Debug/net48/PaymentGateway.exe"
[ -f "$exe" ] || dotnet build "$here/PaymentGateway.vbproj" -nologo -v q
exec mono "$exe" "http://127.0.0.1:$port/"
