#!/usr/bin/env bash
# Starts CallaLia as a user would here: builds it, sets up the CUPS PDF queue "PDF" that the printer settings name,
# starts the stand-in server on 127.0.0.1:8077 (its store in ./stubs/server/store, kept between runs) and the program
# under Xvfb. DISPLAY set: the program uses that display instead of a new Xvfb one.
set -eu
cd "$(dirname "$0")"
missing=""
for p in mono-complete libgdiplus xvfb xauth cups printer-driver-cups-pdf poppler-utils espeak-ng; do dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"; done
if [ -n "$missing" ]; then
  SUDO=""; [ "$(id -u)" = 0 ] || SUDO=sudo
  $SUDO apt-get update -q && DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y -q $missing
fi
dotnet build stubs/server/Server.vbproj -nologo -v:q
dotnet build src/CallaLia.vbproj -nologo -v:q
pgrep -x cupsd >/dev/null || cupsd
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -P "$(dpkg -L printer-driver-cups-pdf | grep 'CUPS-PDF_opt.ppd$' | head -n1)" -E
mono stubs/server/bin/Debug/net48/StandInServer.exe --port 8077 --data stubs/server/store > /tmp/callalia-server.log 2>&1 &
server=$!
trap 'kill $server 2>/dev/null' EXIT
for i in $(seq 50); do curl -s -o /dev/null http://127.0.0.1:8077/ && break; sleep 0.2; done
source "$(pwd)/mono-env.sh"
if [ -n "${DISPLAY:-}" ]; then
  mono src/bin/Debug/net48/CallaLia.exe
else
  xvfb-run -a -s "-screen 0 2560x1440x24" mono src/bin/Debug/net48/CallaLia.exe
fi
