#!/usr/bin/env bash
# Builds both programs and both test projects, then runs every test under Mono with a virtual display.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build tests/OfficePrinter.Tests/OfficePrinter.Tests.csproj -nologo -v q
dotnet build tests/App.Tests/App.Tests.vbproj -nologo -v q
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
xvfb-run -a mono "$runner" bin/OfficePrinter.Tests/OfficePrinter.Tests.dll bin/App.Tests/App.Tests.dll -parallel none
