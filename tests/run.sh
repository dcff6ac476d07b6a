#!/usr/bin/env bash
# Builds every project and runs the tests under Mono and Xvfb; the last line counts them.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/NCov.Tests.vbproj -nologo -v q
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
log=$(mktemp)
status=0
MONO_IOMAP=all xvfb-run -a mono "$runner" tests/bin/Debug/net48/NCov.Tests.dll | tee "$log" || status=$?
grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' "$log" | tail -1 | awk -F'[:,] *' '{print $2-$4-$6 " passed, " $4+$6 " failed"}'
exit $status
