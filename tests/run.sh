#!/usr/bin/env bash
# Installs what is missing, builds the program and runs all the tests under Xvfb, with the
# METAR stand-ins of stubs/ running.
set -e
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! /usr/bin/python3 -c 'import pyftpdlib' 2>/dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-devel xvfb xauth python3-pyftpdlib
fi
bash stubs/metar.sh start
trap 'bash stubs/metar.sh stop' EXIT
xvfb-run -a dotnet test tests
