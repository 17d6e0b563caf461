#!/usr/bin/env bash
# Starts the program: builds it and the SQL Server stand-in, starts the stand-in on 127.0.0.1:1433 with the
# program's database file (made from the schema script on first run), runs the program under Mono and stops
# the stand-in when the program exits.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build 002_ZenraTiaDrugs/src/ZenraTiaDrugs.vbproj -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -nologo -v q
log=$(mktemp)
dotnet stubs/SqlServer/bin/Debug/SqlServer.dll 002_ZenraTiaDrugs/src/Database/ZenraTiaDrugs.db \
  002_ZenraTiaDrugs/src/Database/Schema.sql 127.0.0.1 1433 >"$log" &
server=$!
trap 'kill $server; rm -f "$log"' EXIT
until grep -q listening "$log"; do kill -0 $server; sleep 0.2; done
MONO_IOMAP=all mono 002_ZenraTiaDrugs/src/bin/Debug/ZenraTiaDrugs.exe
