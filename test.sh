#!/bin/sh
# Builds the program and its tests, then runs the tests under Mono in a new Xvfb display.
set -e
cd "$(dirname "$0")"
./build.sh tests
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
MONO_IOMAP=all xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" tests/bin/Release/net48/CalculmentalLorvotia.Tests.dll
