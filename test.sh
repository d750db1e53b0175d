#!/usr/bin/env bash
# Builds both programs and runs every test; stops at the first failure.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/Core/Core.csproj
dotnet build src/Ui/Ui.csproj
tests/Core.Tests/run.sh
