#!/usr/bin/env bash
# The README's test command: installs what is missing, builds, and runs the tests under xvfb-run,
# with the account and feed stand-in (stubs/) served on 127.0.0.1:8765 meanwhile.
set -eu
cd "$(dirname "$0")/.."
apt-get update -qq
DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-complete xvfb xauth python3 >/dev/null
dotnet build tests -c Release -nologo -v q
python3 -m http.server 8765 --bind 127.0.0.1 --directory stubs >/dev/null 2>&1 &
server=$!
trap 'kill $server' EXIT
sleep 1
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
export MONO_IOMAP=all
set +e
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Release/net48/AppTests.dll -parallel none -noshadow | tee /tmp/xunit-summary.$$
status=${PIPESTATUS[0]}
set -e
awk '/Total: /{gsub(",", ""); for (i = 1; i < NF; i++) v[$i] = $(i + 1); print v["Total:"] - v["Failed:"] - v["Errors:"] - v["Skipped:"] " passed, " v["Failed:"] + v["Errors:"] " failed, " v["Skipped:"] " skipped"}' /tmp/xunit-summary.$$
rm -f /tmp/xunit-summary.$$
exit "$status"
