#!/usr/bin/env bash
# Starts the stand-ins of stubs/ and then the program.
set -euo pipefail
cd "$(dirname "$0")"
export PATH="$PWD/stubs:$PATH"
bash stubs/CucmStandIn/start.sh
dotnet build src -nologo -v q
# The Word stand-in goes beside the program, where CreateObject looks for it.
dotnet build stubs/WordStandIn -nologo -v q -o src/bin/Debug/net48
cd src/bin/Debug/net48
exec mono ReportTool.exe
