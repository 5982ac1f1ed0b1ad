#!/usr/bin/env bash
# Builds the program, the control stand-in and the tests, then runs all tests under Mono and Xvfb
# with settings kept in a temporary HOME.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build tests/BMI6.Tests -c Release
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
home=$(mktemp -d)
set +e
HOME=$home MONO_IOMAP=all xvfb-run -a mono "$runner" tests/BMI6.Tests/bin/Release/net48/BMI6.Tests.dll | tee "$home/out.txt"
status=${PIPESTATUS[0]}
set -e
# The summary in the plain form: "N passed, N failed".
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' "$home/out.txt" |
    awk '{ print $1 - $2 - $3 - $4 " passed, " $2 + $3 " failed, " $4 " skipped" }'
rm -rf "$home"
exit "$status"
