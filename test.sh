#!/usr/bin/env bash
# Builds the site, starts it on free loopback ports the way start.sh does, runs the tests against it over HTTP
# and stops it again.
set -euo pipefail
cd "$(dirname "$0")"
read -r PORT FASTCGI_PORT < <(python3 -c '
import socket
s = [socket.socket() for _ in range(2)]
for x in s: x.bind(("127.0.0.1", 0))
print(*(x.getsockname()[1] for x in s))')
PORT=$PORT FASTCGI_PORT=$FASTCGI_PORT bash start.sh & site=$!
trap 'kill $site 2>/dev/null; wait $site || true' EXIT
for _ in $(seq 120); do
    curl -sf -o /dev/null "http://127.0.0.1:$PORT/Insurance/InsReimbursment.aspx" && break
    kill -0 $site 2>/dev/null || { echo "the site did not start" >&2; exit 1; }
    sleep 1
done
SITE_URL=http://127.0.0.1:$PORT dotnet test tests -nologo
