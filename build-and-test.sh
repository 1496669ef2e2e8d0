#!/usr/bin/env bash
# Builds the program, the SQL Server stand-in and the tests; starts the stand-in on a fresh
# database made from src/drabeDex.sql, runs the tests under Mono and stops the stand-in.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build stubs/SqlServer/SqlServer.vbproj -v q -nologo
dotnet build tests/tests.vbproj -v q -nologo
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
export MONO_IOMAP=all
export DRABEDEX_SQL_PORT=${DRABEDEX_SQL_PORT:-14330}
work=$(mktemp -d)
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe "$work/drabeDex.db" "$DRABEDEX_SQL_PORT" src/drabeDex.sql >"$work/server.log" 2>&1 &
server=$!
trap 'kill $server 2>/dev/null || true; rm -rf "$work"' EXIT
until grep -q listening "$work/server.log"; do
    if ! kill -0 $server 2>/dev/null; then cat "$work/server.log"; echo "0 passed, 1 failed"; exit 1; fi
    sleep 0.2
done
out="$work/tests.out"
set +e
mono "$runner" tests/bin/Debug/net48/tests.dll -noappdomain 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
set -e
total=$(sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+).*/\1 \2 \3/p' "$out" | tail -1)
read -r t e f <<<"${total:-0 1 0}"
echo "$((t - f)) passed, $((f + e)) failed"
exit $rc
