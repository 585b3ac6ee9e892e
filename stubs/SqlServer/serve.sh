#!/usr/bin/env bash
# Runs a command with the SQL Server stand-in serving src/Velvodor_dev.sql on 127.0.0.1:1433, and
# stops the stand-in when the command ends.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here" -nologo -v q
dotnet "$here/bin/Debug/net10.0/SqlServer.dll" "$here/../../src/Velvodor_dev.sql" &
server=$!
trap 'kill $server 2> /dev/null || true' EXIT
for second in $(seq 60); do
  (exec 3<> /dev/tcp/127.0.0.1/1433) 2> /dev/null && break
  sleep 1
done
"$@"
