#!/usr/bin/env bash
# Builds the SQL Server stand-in and the program, starts the stand-in on 127.0.0.1:1433 with the
# database data/drabeDex.db (made from src/drabeDex.sql on first start), then runs the program
# under Mono (needs a display: run it as `xvfb-run -a ./start.sh` where there is none) and stops
# the stand-in when the program ends.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build stubs/SqlServer/SqlServer.vbproj -v q -nologo
dotnet build src/drabeDex.vbproj -v q -nologo
mkdir -p data
: >data/server.log
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe data/drabeDex.db 1433 src/drabeDex.sql >>data/server.log 2>&1 &
server=$!
trap 'kill $server 2>/dev/null || true' EXIT
until grep -q listening data/server.log; do
    if ! kill -0 $server 2>/dev/null; then cat data/server.log; exit 1; fi
    sleep 0.2
done
export MONO_IOMAP=all
mono src/bin/Debug/net48/drabeDex.exe
