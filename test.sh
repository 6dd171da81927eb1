#!/usr/bin/env bash
# Builds and starts the host, waits for the page, runs the tests against it, stops the host.
cd "$(dirname "$0")"
./start.sh &
host=$!
trap 'kill $host 2>/dev/null; wait $host' EXIT
for i in $(seq 120); do
  curl -sf -o /dev/null http://127.0.0.1:8080/OP/paym.aspx && break
  sleep 1
done
dotnet test tests/Tests.vbproj
