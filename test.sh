#!/bin/sh
# Builds the site and the tests, starts the site on $PORT (default 8080) and runs the tests on it.
cd "$(dirname "$0")"
set -e
dotnet build src/App.vbproj
dotnet build tests/Tests.vbproj -o tests/bin
PORT=${PORT:-8080}
export PORT
./start.sh > /dev/null 2>&1 &
SITE=$!
trap 'kill $SITE' EXIT
URL=http://127.0.0.1:$PORT/passwords/templates/edit.aspx
for i in $(seq 60); do curl -sf -o /dev/null "$URL" && break; sleep 1; done
mono tests/bin/Tests.exe "$URL"
