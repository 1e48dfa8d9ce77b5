#!/bin/bash
# Builds everything and runs all the tests under Mono (net48), in a virtual X display.
# The VB test classes drive windows and share the client's process-wide state, so each class
# runs in a test host of its own; a class that does not finish in 10 minutes counts as failed.
set -u
cd "$(dirname "$0")"
# The client is made for UK dealers (dates day-first): Mono takes its culture from LANG.
export MONO_IOMAP=all LANG=en_GB.UTF-8
dotnet build Navigator.slnx -nologo -v q || exit 1
status=0
# run <trx name> <dotnet test arguments>: a test host that dies before its first test, finds no X
# display (one taken at the same moment) or writes no results (Mono once hung in its exit after the
# class's tests) is started once more, after a pause that lets the X servers already stopped end (on
# one core, a class's retry right after the first try found no display too).
run() {
  local trx=$1; shift
  timeout 600 xvfb-run -a dotnet test "$@" --no-build -nologo --logger "trx;LogFileName=$trx" --results-directory TestResults && return 0
  [ ! -f "TestResults/$trx" ] || grep -q '<Counters total="0"\|Could not open display' "TestResults/$trx" || return 1
  sleep 5
  timeout 600 xvfb-run -a dotnet test "$@" --no-build -nologo --logger "trx;LogFileName=$trx" --results-directory TestResults
}
run Tests.trx tests/Navigator.Tests/Navigator.Tests.csproj || status=1
for file in tests/Navigator.VbTests/*Tests.vb; do
  class=$(basename "$file" .vb)
  run "VbTests.$class.trx" tests/Navigator.VbTests/Navigator.VbTests.vbproj \
    --filter "FullyQualifiedName~Navigator.VbTests.$class." || { echo "$class: failed or timed out"; status=1; }
done
exit $status
