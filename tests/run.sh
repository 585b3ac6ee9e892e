#!/usr/bin/env bash
# Builds everything and runs the tests against the SQL Server stand-in, on a display of their own
# (Xvfb), whatever DISPLAY holds.
set -euo pipefail
cd "$(dirname "$0")/.."
exec xvfb-run -a bash stubs/SqlServer/serve.sh dotnet test tests
