#!/usr/bin/env bash
# Starts the SQL Server stand-in, builds ConnectToOMEGA and starts its settings window under Mono (on a virtual display when there is no $DISPLAY).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/ConnectToOMEGA.vbproj -nologo -v q
bash stubs/SqlServer/start.sh
export MONO_IOMAP=all NTLM_USER_FILE="$PWD/stubs/ntlm_user.txt"
if [ -n "${DISPLAY:-}" ]; then
  exec mono src/bin/Debug/net48/ConnectToOMEGA.exe
else
  exec xvfb-run -a mono src/bin/Debug/net48/ConnectToOMEGA.exe
fi
