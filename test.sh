#!/bin/bash
# Starts the site, runs the tests against it, stops it and exits with the tests' status.
cd "$(dirname "$0")"
./start.sh &
start=$!
for i in $(seq 180); do curl -sf -o /dev/null http://127.0.0.1:8080/ && break; sleep 1; done
dotnet test tests/ZendeLia.Tests
status=$?
kill $start
wait $start
exit $status
