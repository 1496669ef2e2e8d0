#!/usr/bin/env bash
# Builds and starts the program under Mono (needs a display: run it as `xvfb-run -a ./start.sh` where there is none).
set -eo pipefail
cd "$(dirname "$0")"
dotnet build src/drabeDex.vbproj -v q -nologo
export MONO_IOMAP=all
mono src/bin/Debug/net48/drabeDex.exe
