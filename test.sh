#!/usr/bin/env bash
# Builds the site and the tests, and runs all the tests under Mono.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build tests/MSDS.Tests/MSDS.Tests.vbproj -nologo -v q
cd tests/MSDS.Tests/bin/Debug/net48
mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" MSDS.Tests.dll
