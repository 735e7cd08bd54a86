#!/bin/bash
# Builds the program and starts it (under xvfb-run when no display is set).
set -e
cd "$(dirname "$0")"
bash db/start.sh
dotnet build src/BraroVio.vbproj -nologo -v q
cd src/bin/Debug/net48
if [ -z "$DISPLAY" ]; then
  MONO_IOMAP=all exec xvfb-run -a -s "-screen 0 1280x1024x24" mono BraroVio.exe
else
  MONO_IOMAP=all exec mono BraroVio.exe
fi
