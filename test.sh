#!/usr/bin/env bash
# Builds the tests, starts the page with start.sh, and runs the tests against it under Mono.
set -e
cd "$(dirname "$0")"
mkdir -p .run
dotnet build tests/Tests.vbproj -nologo -v q
./start.sh >.run/start.log 2>&1 &
host=$!
trap 'kill $host' EXIT
for i in $(seq 120); do
  curl -sf -o /dev/null http://127.0.0.1:8380/SignIn.ashx && break
  kill -0 $host 2>/dev/null || { cat .run/start.log; exit 1; }
  sleep 1
done
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Tests.dll
