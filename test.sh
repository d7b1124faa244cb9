#!/usr/bin/env bash
# Builds both programs and both test projects, then runs every test under Mono with a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build tests/OfficePrinter.Tests/OfficePrinter.Tests.csproj -nologo -v q
dotnet build tests/App.Tests/App.Tests.vbproj -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
status=0
xvfb-run -a mono "$runner" bin/OfficePrinter.Tests/OfficePrinter.Tests.dll bin/App.Tests/App.Tests.dll -parallel none | tee test.log || status=$?
awk '/Total: +[0-9]+, Errors/ { gsub(",", ""); t += $3; f += $5 + $7; s += $9 } END { print t - f - s " passed, " f " failed, " s " skipped" }' test.log
rm -f test.log
exit $status
