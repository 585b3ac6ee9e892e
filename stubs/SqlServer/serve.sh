#!/usr/bin/env bash
# Runs a command with the SQL Server stand-in serving src/Velvodor_dev.sql on 127.0.0.1:1433, and
# stops the stand-in when the command ends.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here" -nologo -v q
log=$(mktemp)
dotnet "$here/bin/Debug/net10.0/SqlServer.dll" "$here/../../src/Velvodor_dev.sql" > "$log" &
server=$!
trap 'kill $server 2> /dev/null || true; rm -f "$log"' EXIT
until grep -q listening "$log"; do
  kill -0 $server 2> /dev/null || { echo "The SQL Server stand-in did not start." >&2; exit 1; }
  sleep 1
done
"$@"
