#!/usr/bin/env bash
# Builds everything, starts the stand-ins of stubs/ on a fresh data folder, runs every test under
# Mono in a virtual X display, then stops the stand-ins.
set -uo pipefail
cd "$(dirname "$0")"
dotnet build Admin.sln -v q -nologo || exit 1
data=$(mktemp -d)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll 1433 "$data" > "$data/sqlserver.log" 2>&1 &
sql=$!
dotnet stubs/Services/bin/Debug/net10.0/Services.dll 8765 > "$data/services.log" 2>&1 &
services=$!
trap 'kill $sql $services 2>/dev/null' EXIT
for i in $(seq 1 50); do (echo > /dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
MONO_IOMAP=all xvfb-run -a mono "$runner" tests/bin/Debug/net48/Admin.Tests.dll -parallel none "$@" | tee "$data/tests.log"
status=${PIPESTATUS[0]}
# The plain closing line: "N passed, N failed".
grep -E '^\s+=== TEST EXECUTION SUMMARY|Total: ' "$data/tests.log" | sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/\1 \2 \3 \4/p' |
  awk '{t+=$1; e+=$2; f+=$3; s+=$4} END {printf "%d passed, %d failed, %d skipped\n", t-f-s, f+e, s}'
exit $status
