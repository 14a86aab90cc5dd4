#!/usr/bin/env bash
# Starts CoreGUI under Mono, with the stand-ins in stubs/ for the Windows programs and the download
# server, from the git-ignored working folder run/, where the files it writes to c:\cgui land, in a
# virtual display (Xvfb) when there is no display. Arguments go to CoreGUI.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src -nologo -v q
source stubs/stand-ins.sh 18080
mkdir -p run
cd run
if [ -n "${DISPLAY:-}" ]; then
  mono ../src/bin/Debug/net48/CoreGUI.exe "$@"
else
  xvfb-run -a mono ../src/bin/Debug/net48/CoreGUI.exe "$@"
fi
