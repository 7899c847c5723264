#!/usr/bin/env bash
# Installs, builds everything, starts the SQL Server stand-in on a fresh data folder and runs the
# tests under Xvfb.
source "$(dirname "$0")/common.sh"
install_and_build tests/TorteTix.Tests
data=$(mktemp -d)/data rc=0
start_server "$data" tests/TorteTix.Tests/seed.sql
trap 'kill $SERVER_PID 2>/dev/null || true' EXIT
xvfb-run -a -s "-screen 0 1280x1024x24" mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe \
    tests/TorteTix.Tests/bin/Debug/net48/TorteTix.Tests.dll -parallel none -noshadow | tee "$data.tests" || rc=$?
# A closing line in the plain form that CI reads.
sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+).*/\1 \2 \3/p' "$data.tests" | tail -1 |
    awk '{print "tests: " $1-$2-$3 " passed, " $2+$3 " failed"}'
exit $rc
