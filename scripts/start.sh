#!/usr/bin/env bash
# Starts Pelmerel here with the stand-ins (SQL Server: stubs/SqlServerStub, mail: smtp4dev).
# The database file is .run/pelmerel.db.
source "$(dirname "$0")/common.sh"
install_missing
dotnet build "$ROOT/stubs/SqlServerStub.vbproj" -o "$ROOT/.run" -nologo -v q
dotnet build "$ROOT/src/Pelmerel.vbproj" -o "$ROOT/.run" -nologo -v q
cp "$ROOT/stubs/App.config" "$ROOT/.run/Pelmerel.exe.config"
trap stop_all EXIT
start_mail
start_display
cd "$ROOT/.run"
MONO_IOMAP=all mono Pelmerel.exe
