#!/usr/bin/env bash
# Starts the stand-ins of stubs/ and then the program.
set -euo pipefail
cd "$(dirname "$0")"
export PATH="$PWD/stubs:$PATH"
bash stubs/CucmStandIn/start.sh
dotnet build src -nologo -v q
cd src/bin/Debug/net48
exec mono ReportTool.exe
