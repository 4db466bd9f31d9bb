#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, and runs the tests under Mono (needs DISPLAY).
set -eu
cd "$(dirname "$0")"
dotnet build tests/JalsaTix.Tests.vbproj -c Release
timeout 900 mono ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe tests/bin/Release/net48/JalsaTix.Tests.dll
