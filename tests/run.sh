#!/usr/bin/env bash
# Builds everything and runs the tests under Mono on a virtual display, with a registry of their own.
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_REGISTRY_PATH="$(mktemp -d)" MONO_IOMAP=all
xvfb-run -a dotnet test tests/ConnectToOMEGA.Tests
