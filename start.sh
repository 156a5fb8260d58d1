#!/usr/bin/env bash
# Builds ConnectToOMEGA and starts its settings window under Mono (on a virtual display when there is no $DISPLAY).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/ConnectToOMEGA.vbproj -nologo -v q
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then
  exec mono src/bin/Debug/net48/ConnectToOMEGA.exe
else
  exec xvfb-run -a mono src/bin/Debug/net48/ConnectToOMEGA.exe
fi
