#!/usr/bin/env bash
# Builds CyveNia, its stand-ins (stubs/) and its tests, then runs the tests under Mono (with Xvfb for Windows Forms).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/CyveNia.Tests.vbproj
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a mono "$runner" tests/bin/Debug/net48/CyveNia.Tests.dll -verbose
