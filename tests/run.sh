#!/bin/bash
# Builds the program and its tests, starts the SQL Server stand-in, and runs the tests under mono
# (the caller gives the display: xvfb-run). Ends with the line 'N passed, N failed'.
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
"$root/stubs/sqlserver/start.sh"
dotnet build "$root/tests" -v q -nologo
runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
set +e
MONO_IOMAP=all mono "$runner" "$root/tests/bin/Debug/net48/Bimarestan.Tests.dll" -noappdomain -parallel none | tee /tmp/bimarestan-tests.log
code=${PIPESTATUS[0]}
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' /tmp/bimarestan-tests.log | tail -1)
read -r total errors failed skipped <<<"$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
echo "$((${total:-0} - ${failed:-0} - ${errors:-0} - ${skipped:-0})) passed, $((${failed:-0} + ${errors:-0})) failed"
[ -n "$summary" ] && exit $code || exit 1
