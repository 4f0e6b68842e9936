#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono (needs an X display).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/syvatia.Tests.vbproj -nologo -v q
cd tests/bin/Debug
MONO_IOMAP=all mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" syvatia.Tests.dll
