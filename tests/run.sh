#!/bin/sh
# Builds the program and its tests, then runs the tests on a virtual display; the tests start the
# stand-in world database (stubs/start-world.sh) themselves.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/TrinityFullSETMaker.Tests.vbproj
MONO_IOMAP=all timeout 900 xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/bin/Debug/net48/TrinityFullSETMaker.Tests.dll -parallel none
