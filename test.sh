#!/bin/bash
# Builds and starts the site, runs the tests against it, then stops the site.
set -e
cd "$(dirname "$0")"
./serve.sh &
site=$!
trap 'kill $site; wait $site' EXIT
for i in $(seq 60); do
    curl -sf -o /dev/null http://127.0.0.1:8080/hosts/documents/adddocument.aspx && break
    sleep 2
done
dotnet test tests
