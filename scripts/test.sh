#!/usr/bin/env bash
# Builds everything and runs all tests on fresh sample databases, with the SQL Server stand-in on a
# free port and Xvfb when DISPLAY is unset. Ends with the line "N passed, N failed".
source "$(dirname "$0")/common.sh"
dotnet build AccWin.sln -nologo -v q 2>&1 | grep -E " error |Warn|Error" ; [ "${PIPESTATUS[0]}" -eq 0 ] || exit 1
work=$(mktemp -d)
bash scripts/mkdb.sh "$work" || exit 1
port=$(free_port) || exit 1
start_sqlserver "$port" "$work" || exit 1
[ -f scripts/printer.sh ] && bash scripts/printer.sh
start_display
export ACCWIN_SQL_PORT=$port
nunit="${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe"
mono "$nunit" tests/bin/Debug/net48/AccWin.Tests.dll --noheader --result="$work/TestResult.xml" | tee "$work/nunit.out"
rc=${PIPESTATUS[0]}
sed -n 's/.*Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' "$work/nunit.out" | tail -n 1
exit "$rc"
