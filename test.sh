#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono (needs an X display).
# Mono 6.8 here sometimes dies of a native crash in the middle of a run (the C heap found broken
# as its finalizer thread frees a font or an SQLite statement; about one run in 25, none under
# valgrind), or hangs in its crash report: the suite then runs once more. A failed test does not.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/syvatia.Tests.vbproj -nologo -v q
cd tests/bin/Debug
for run in 1 2; do
  status=0
  MONO_IOMAP=all timeout -s KILL 120 mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" syvatia.Tests.dll || status=$?
  if [ "$status" -lt 128 ]; then exit "$status"; fi
  echo "test.sh: mono ended by signal $((status - 128)); the suite runs again" >&2
done
exit "$status"
