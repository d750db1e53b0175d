#!/usr/bin/env bash
# Builds both programs and runs every test; stops at the first failure.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/Core/Core.csproj
dotnet build src/Ui/Ui.csproj
tests/Core.Tests/run.sh
dotnet build tests/App.Tests/App.Tests.vbproj
cd tests/App.Tests/bin/Debug/net48
MONO_IOMAP=all timeout 1800 xvfb-run -a mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" App.Tests.dll -noshadow -parallel none
