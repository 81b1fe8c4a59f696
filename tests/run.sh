#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono (needs a display: xvfb-run -a).
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/D3350Tests.vbproj -c Release -nologo -v q || exit 1
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
MONO_IOMAP=all mono "$runner" tests/bin/Release/net48/D3350Tests.dll -xml tests/bin/results.xml
status=$?
sed -n 's/.*<assembly .* passed="\([0-9]*\)" failed="\([0-9]*\)".*/\1 passed, \2 failed/p' tests/bin/results.xml
exit $status
