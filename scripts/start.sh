#!/usr/bin/env bash
# Starts the program: the SQL Server stand-in first (data kept in ./data), then TorteTix under
# Xvfb where there is no display.
source "$(dirname "$0")/common.sh"
install_and_build src
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
    seed=(); [ -d data ] || seed=(db/try.sql)
    mkdir -p data
    start_server "$PWD/data/server" "${seed[@]}"
fi
if [ -n "${DISPLAY:-}" ]; then
    mono src/bin/Debug/net48/TorteTix.exe
else
    xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/Debug/net48/TorteTix.exe
fi
