#!/usr/bin/env bash
# Builds the site and serves it on http://127.0.0.1:8080/ : "./run.sh" in the foreground,
# "./run.sh test" runs the browser tests against it and stops it again.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/App.vbproj
mkdir -p .run
trap 'kill $(jobs -p) 2>/dev/null; wait' EXIT
PATH="$PWD/stubs:$PATH" fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 &
nginx -p "$PWD/.run/" -c "$PWD/nginx.conf" &
for i in $(seq 120); do curl -sf -o /dev/null http://127.0.0.1:8080/ && break; sleep 1; done
echo "Serving http://127.0.0.1:8080/"
if [ "${1:-}" = test ]; then
    dotnet test tests
else
    wait
fi
