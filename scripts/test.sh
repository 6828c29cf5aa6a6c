#!/usr/bin/env bash
# Builds Pelmerel and runs its tests here with the stand-ins, installing what the machine lacks.
source "$(dirname "$0")/common.sh"
install_missing
dotnet build "$ROOT/tests/Pelmerel.Tests.vbproj" -nologo -v q
trap stop_all EXIT
start_mail
start_display
cd "$ROOT/tests/bin/Debug/net48"
runner="$(dotnet nuget locals global-packages -l | sed 's/^[^:]*: *//')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
set +e
MONO_IOMAP=all mono "$runner" Pelmerel.Tests.dll -parallel none 2>&1 | tee "$TOOLS/tests.log"
status=${PIPESTATUS[0]}
set -e
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*' "$TOOLS/tests.log" | tail -n 1)
total=$(echo "$summary" | sed 's/Total: \([0-9]*\).*/\1/')
errors=$(echo "$summary" | sed 's/.*Errors: \([0-9]*\).*/\1/')
failed=$(echo "$summary" | sed 's/.*Failed: \([0-9]*\).*/\1/')
[ -n "$summary" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - failed - errors)) passed, $((failed + errors)) failed"
exit "$status"
