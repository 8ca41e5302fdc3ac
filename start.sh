#!/usr/bin/env bash
# Starts the program: builds it, makes the database data/contacts.db from src/tblDebtor.sql when
# it is missing, and runs the program under Mono in data/ (under xvfb-run -a without a display).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build -v q -nologo src/ContactMAX.vbproj
mkdir -p data
cd data
[ -f contacts.db ] || sqlite3 contacts.db < ../src/tblDebtor.sql
if [ -n "${DISPLAY:-}" ]; then
  exec mono ../src/bin/Debug/net48/ContactMAX.exe
else
  exec xvfb-run -a mono ../src/bin/Debug/net48/ContactMAX.exe
fi
