#!/usr/bin/env bash
# Installs what is needed, builds, starts the page's web host, runs the tests and stops the host.
set -euo pipefail
cd "$(dirname "$0")"
./start.sh
status=0
dotnet test tests || status=$?
./start.sh stop
exit $status
