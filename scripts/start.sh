#!/usr/bin/env bash
# Starts the program: builds it, creates the sample databases in data/ when missing, starts the
# SQL Server stand-in on the port of AccWin/App.config, the CUPS-PDF printer where no printer is
# installed, and Xvfb when DISPLAY is unset; stops what it started when the program closes.
source "$(dirname "$0")/common.sh"
dotnet build AccWin/AccWin.vbproj -nologo -v q 2>&1 | grep -E " error |Error" ; [ "${PIPESTATUS[0]}" -eq 0 ] || exit 1
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q >/dev/null || exit 1
[ -f "data/AccWin 1403.db" ] || bash scripts/mkdb.sh data || exit 1
port=$(sed -n 's/.*Data Source=127\.0\.0\.1,\([0-9]*\).*/\1/p' AccWin/App.config | head -n 1)
(exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null || start_sqlserver "$port" data || exit 1
[ -f scripts/printer.sh ] && bash scripts/printer.sh
start_display
cd AccWin/bin/Debug/net48 && mono AccWin.exe "$@"
