#!/bin/bash
# Builds src and serves it on http://127.0.0.1:8080/ until stopped.
# "./site.sh test" runs the tests against the running site instead, then stops it.
cd "$(dirname "$0")" && dotnet build src || exit 1
PATH="$PWD/stubs:$PATH" fastcgi-mono-server4 --applications=/:src,/TPWBBS:src --socket=tcp:127.0.0.1:9000 &
f=$!
nginx -p "$PWD" -c nginx.conf &
n=$!
trap 'kill $f $n' EXIT
until (exec 3<>/dev/tcp/127.0.0.1/9000) 2>/dev/null; do sleep 1; done
[ "$1" = test ] || { wait; exit; }
dotnet test tests
