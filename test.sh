#!/usr/bin/env bash
# Builds everything, starts the SQL Server stand-in on a fresh data folder with db/schema.sql and
# db/seed.sql, runs the xunit tests under Mono in Xvfb, stops the stand-in. Non-zero on any failure.
set -euo pipefail
cd "$(dirname "$0")"
. ./stubs/env.sh

dotnet build tests/ZenraLin.Tests.vbproj -nologo -v q
start_sqlserver "$(mktemp -d)"

# The runner is copied beside the program so that Application.StartupPath holds SrvName.txt.
out=tests/bin/Debug/net48
cp "$(dirname "$(ls ~/.nuget/packages/xunit.runner.console/*/tools/net48/xunit.console.exe | tail -1)")"/* "$out"/
export MONO_IOMAP=all REPORT_OUTPUT="$(mktemp -d)"
set +e
timeout 1800 xvfb-run -a mono "$out/xunit.console.exe" "$out/ZenraLin.Tests.dll" -noappdomain -parallel none | tee /tmp/zenralin-tests.log
rc=${PIPESTATUS[0]}
set -e
total=$(grep -oE 'Total: [0-9]+' /tmp/zenralin-tests.log | grep -oE '[0-9]+' | tail -1)
failed=$(( $(grep -oE 'Failed: [0-9]+' /tmp/zenralin-tests.log | grep -oE '[0-9]+' | tail -1) + $(grep -oE 'Errors: [0-9]+' /tmp/zenralin-tests.log | grep -oE '[0-9]+' | tail -1) ))
echo "$(( ${total:-0} - failed )) passed, $failed failed"
[ "$rc" -eq 0 ] && [ "${total:-0}" -gt 0 ]
