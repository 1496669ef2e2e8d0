#!/usr/bin/env bash
# Builds the program and the tests, then runs the tests under Mono.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build tests/tests.vbproj -v q -nologo
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
export MONO_IOMAP=all
out=$(mktemp)
set +e
mono "$runner" tests/bin/Debug/net48/tests.dll -noappdomain 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
set -e
total=$(sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+).*/\1 \2 \3/p' "$out" | tail -1)
read -r t e f <<<"${total:-0 1 0}"
echo "$((t - f)) passed, $((f + e)) failed"
rm -f "$out"
exit $rc
