#!/usr/bin/env bash
# Builds Tecno Inventory, makes the database file technodata.mdb beside the program from
# src/technodata.sql where it is missing, and starts the program under Mono (DISPLAY from the
# environment). On the first start, locate that file in the path form and Save.
set -e
cd "$(dirname "$0")"
dotnet build src/draletix.vbproj -nologo -v q
out=src/bin/Debug/net48
[ -f "$out/technodata.mdb" ] || sqlite3 "$out/technodata.mdb" < src/technodata.sql
MONO_IOMAP=all exec mono "$out/draletix.exe" "$@"
