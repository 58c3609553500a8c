#!/usr/bin/env bash
# The README's start command: builds the program, serves the account and feed stand-in (stubs/)
# on 127.0.0.1, points the program's settings at it, runs the program, and stops the stand-in after.
set -eu
cd "$(dirname "$0")"
port=${PORT:-8765}
dotnet build src -c Release -nologo -v q
python3 -m http.server "$port" --bind 127.0.0.1 --directory stubs >/dev/null 2>&1 &
server=$!
trap 'kill $server' EXIT
cd src/bin/Release/net48
sed -i "s#<value>https\?://[^/]*/#<value>http://127.0.0.1:$port/#" App.exe.config
MONO_IOMAP=all mono App.exe
