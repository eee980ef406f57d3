#!/usr/bin/env bash
# Builds CallaLia, its stand-ins and its tests, starts the stand-in server on 127.0.0.1 with a fresh store, runs the
# tests under Mono and Xvfb, and stops the server. Installs Mono, libgdiplus and Xvfb when they are missing.
set -eu
cd "$(dirname "$0")/.."
missing=""
for p in mono-complete libgdiplus xvfb xauth poppler-utils espeak-ng; do dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"; done
if [ -n "$missing" ]; then
  SUDO=""; [ "$(id -u)" = 0 ] || SUDO=sudo
  $SUDO apt-get update -q && DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y -q $missing
fi
dotnet build stubs/server/Server.vbproj -nologo -v:q
dotnet build tests/CallaLia.Tests.vbproj -nologo -v:q
if curl -s -o /dev/null http://127.0.0.1:8077/; then echo "127.0.0.1:8077 is taken: stop the server there first" >&2; exit 1; fi
store=$(mktemp -d)
mono stubs/server/bin/Debug/net48/StandInServer.exe --port 8077 --data "$store" > "$store/server.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null; rm -rf "$store"' EXIT
for i in $(seq 50); do curl -s -o /dev/null http://127.0.0.1:8077/ && break; sleep 0.2; done
source mono-env.sh
# The runner sits beside the program's files, as the program expects its start folder to hold them.
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.* tests/bin/Debug/net48/
xvfb-run -a -s "-screen 0 2560x1440x24" mono tests/bin/Debug/net48/xunit.console.exe tests/bin/Debug/net48/CallaLia.Tests.dll -noshadow
