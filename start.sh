#!/usr/bin/env bash
# Starts IDemo1 as a user runs it, with the SQL Server stand-in serving its database.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -nologo -v q
bash stubs/SqlServer/serve.sh mono src/bin/Debug/net48/IDemo1.exe
