#!/bin/bash
# Builds the whole project and runs every part's tests; run it under an X display with MONO_IOMAP=all.
set -o pipefail
cd "$(dirname "$0")"
dotnet build eProject.slnx || exit 1
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
fail=0
for tests in */tests/bin/Debug/net48/*.Tests.dll; do
    timeout 900 mono "$runner" "$tests" -noappdomain | tee -a /tmp/eProject-tests.log || fail=1
done
awk '/Total:/ {gsub(",", ""); t += $3; f += $7 + $5} END {print "Tests: " t - f " passed, " f " failed"}' /tmp/eProject-tests.log
rm -f /tmp/eProject-tests.log
exit $fail
