#!/bin/bash
# Builds everything and runs all the tests under Mono (net48), in a virtual X display.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build Navigator.slnx -nologo -v q || exit 1
status=0
for p in tests/Navigator.Tests/Navigator.Tests.csproj tests/Navigator.VbTests/Navigator.VbTests.vbproj; do
  xvfb-run -a dotnet test "$p" --no-build -nologo --logger "trx;LogFileName=$(basename "$p" | cut -d. -f2).trx" --results-directory TestResults || status=1
done
exit $status
