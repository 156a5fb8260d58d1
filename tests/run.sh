#!/usr/bin/env bash
# Builds everything and runs the tests under Mono on a virtual display, with a registry of their own
# and the SQL Server stand-in running.
set -euo pipefail
cd "$(dirname "$0")/.."
bash stubs/SqlServer/start.sh
export MONO_REGISTRY_PATH="$(mktemp -d)" MONO_IOMAP=all NTLM_USER_FILE="$PWD/stubs/ntlm_user.txt"
xvfb-run -a dotnet test tests/ConnectToOMEGA.Tests
