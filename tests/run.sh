#!/usr/bin/env bash
# Installs what is missing, builds, starts the stand-ins the tests need and runs the tests.
set -euo pipefail
cd "$(dirname "$0")/.."
export PATH="$PWD/stubs:$PATH"
SUDO=""; [ "$(id -u)" = 0 ] || SUDO=sudo
need=""
for p in mono-devel ca-certificates-mono xvfb xauth fp-utils openssl; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  $SUDO apt-get update -qq
  DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y -qq $need
fi
bash stubs/CucmStandIn/start.sh
trap 'kill $(cat ${STANDIN_STATE:-/tmp/cucm-standin}/pid) 2>/dev/null || true' EXIT
xvfb-run -a dotnet test tests/ReportTool.Tests
