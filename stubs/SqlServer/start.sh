#!/usr/bin/env bash
# Builds the SQL Server stand-in and starts it in the background on 127.0.0.1:1433, unless something already answers there.
set -euo pipefail
cd "$(dirname "$0")"
answers() { (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; }
if answers; then exit 0; fi
dotnet build SqlServer.vbproj -nologo -v q >/dev/null
nohup mono bin/Debug/net48/SqlServer.exe >/tmp/sqlserver-stand-in.log 2>&1 &
for _ in $(seq 50); do answers && exit 0; sleep 0.2; done
echo "The SQL Server stand-in did not start" >&2
exit 1
