#!/bin/bash
# Builds everything and runs all the tests under Mono (net48), in a virtual X display.
# The VB test classes drive windows and share the client's process-wide state, so each class
# runs in a test host of its own; a class that does not finish in 10 minutes counts as failed.
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build Navigator.slnx -nologo -v q || exit 1
status=0
xvfb-run -a dotnet test tests/Navigator.Tests/Navigator.Tests.csproj --no-build -nologo \
  --logger "trx;LogFileName=Tests.trx" --results-directory TestResults || status=1
for file in tests/Navigator.VbTests/*Tests.vb; do
  class=$(basename "$file" .vb)
  timeout 600 xvfb-run -a dotnet test tests/Navigator.VbTests/Navigator.VbTests.vbproj --no-build -nologo \
    --filter "FullyQualifiedName~Navigator.VbTests.$class." \
    --logger "trx;LogFileName=VbTests.$class.trx" --results-directory TestResults || { echo "$class: failed or timed out"; status=1; }
done
exit $status
