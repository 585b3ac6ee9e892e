#!/usr/bin/env bash
# Builds everything and runs the tests against the SQL Server stand-in, under Xvfb where there is
# no display.
set -euo pipefail
cd "$(dirname "$0")/.."
if [ -z "${DISPLAY:-}" ]; then
  exec xvfb-run -a bash "$0" "$@"
fi
bash stubs/SqlServer/serve.sh dotnet test tests
