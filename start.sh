#!/usr/bin/env bash
# Builds the page and serves it at http://127.0.0.1:8080/OP/paym.aspx until stopped.
set -e
cd "$(dirname "$0")"
dotnet build src/App.vbproj
trap 'kill $(jobs -p) 2>/dev/null' EXIT
trap 'exit 143' INT TERM
fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 &
nginx -p "$PWD" -c nginx.conf &
wait
