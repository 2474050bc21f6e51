#!/bin/sh
# Builds every project and runs the tests under Mono and Xvfb.
set -e
cd "$(dirname "$0")"
dotnet build Storage.sln -nologo -v q -clp:ErrorsOnly
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
MONO_IOMAP=all timeout 2400 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/bin/Debug/StorageTests.dll -parallel none -noshadow "$@"
