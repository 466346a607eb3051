#!/bin/bash
# Builds the site and serves it at http://127.0.0.1:8080/ until it is stopped (Ctrl-C or TERM).
set -e
cd "$(dirname "$0")"
root=$(pwd)
dotnet build src/ZendeLia.vbproj
mkdir -p mail
trap 'kill $pids 2>/dev/null' EXIT
trap 'exit 0' INT TERM
fastcgi-mono-server4 /applications=/:"$root/src" /socket=tcp:127.0.0.1:9000 &
pids=$!
smtp-sink -u "$(id -un)" -d "$root/mail/%M%S." 127.0.0.1:2525 10 &
pids="$pids $!"
nginx -p "$root" -c "$root/stubs/nginx.conf" &
pids="$pids $!"
echo "ZendeLia is at http://127.0.0.1:8080/"
wait
