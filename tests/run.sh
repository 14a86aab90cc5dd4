#!/usr/bin/env bash
# Builds CoreGUI and its tests, then runs the tests under Mono in a virtual display (Xvfb), with
# the stand-ins in stubs/ for the Windows programs and the download server.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/CoreGUI.Tests -nologo -v q
source stubs/stand-ins.sh 18081
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" tests/CoreGUI.Tests/bin/Debug/net48/CoreGUI.Tests.dll
