#!/bin/bash
# Builds every project and runs all tests under Mono, with a virtual display for the window.
# A broken job can leave a modal message box open; the timeout then fails the run.
set -e
cd "$(dirname "$0")"
dotnet build 002_App/example/Example.vbproj
dotnet build tests/Tests.vbproj
PACKAGES=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
timeout 120 xvfb-run -a mono "$PACKAGES/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Debug/net48/Tests.dll
