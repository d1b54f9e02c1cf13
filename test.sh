#!/usr/bin/env bash
# Builds the site and the tests, starts the site (./start.sh), runs all the tests under Mono, and
# stops the site at the end.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
export PORT=${PORT:-8080}
export MSDS_URL="http://127.0.0.1:$PORT/"
dotnet build tests/MSDS.Tests/MSDS.Tests.vbproj -nologo -v q
trap "$PWD/start.sh stop" EXIT
./start.sh
cd tests/MSDS.Tests/bin/Debug/net48
mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" MSDS.Tests.dll | tee xunit.log
awk '/Total: / { gsub(",", ""); for (i = 1; i <= NF; i++) { if ($i == "Total:") t = $(i+1); if ($i == "Failed:") f = $(i+1); if ($i == "Errors:") e = $(i+1) } }
     END { printf "%d passed, %d failed\n", t - f - e, f + e }' xunit.log
