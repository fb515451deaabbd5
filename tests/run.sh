#!/usr/bin/env bash
# Builds the program, its stand-ins and its tests, then runs the tests under Xvfb with the time
# server up and http_proxy pointing at it. Its last line counts the tests that passed and failed.
set -u
cd "$(dirname "$0")/.."
dotnet build tests/KeyBoardTester.Tests && dotnet build stubs/TimeServer || exit 1
port=${TIME_SERVER_PORT:-8123}
mono stubs/TimeServer/bin/Debug/net48/TimeServer.exe "$port" &
server=$!
trap 'kill $server' EXIT
for try in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/"$port") 2>/dev/null && break; sleep 0.2; done
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
log=$(mktemp)
http_proxy=http://127.0.0.1:$port timeout 900 xvfb-run -a mono "$runner" \
  tests/KeyBoardTester.Tests/bin/Debug/net48/KeyBoardTester.Tests.dll -noshadow -parallel none 2>&1 | tee "$log"
status=${PIPESTATUS[0]}
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$log" |
  { read -r total errors failed skipped && echo "tests: $((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"; }
exit "$status"
