#!/bin/sh
# Builds if needed and starts the program under Mono (on a 1280x1024 Xvfb screen when there is no desktop).
set -e
cd "$(dirname "$0")"
exe=005_StorageWinFormA/src/bin/Debug/StorageWinFormA.exe
[ -f "$exe" ] || dotnet build Storage.sln -nologo -v q -clp:ErrorsOnly
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then exec mono "$exe"; fi
exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe"
