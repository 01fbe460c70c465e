#!/usr/bin/env bash
# Builds every part and runs all tests under Mono (the README's test command).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build Backend.slnx
xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Debug/net48/Tests.dll
