#!/usr/bin/env bash
# Starts TELVELIX on this machine (Mono, needs DISPLAY) with the stand-ins of stubs/: builds, puts
# stubs/TELVELIX.exe.config beside TELVELIX.exe, makes numbers4.db from src/numbers4.sql where it is missing,
# and runs the program with stubs/fonts.conf.
set -eu
top=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$top/src/TELVELIX.vbproj" -v quiet -nologo
cd "$top/src/bin/Debug/net48"
cp "$top/stubs/TELVELIX.exe.config" .
[ -f numbers4.db ] || sqlite3 numbers4.db < numbers4.sql
FONTCONFIG_FILE="$top/stubs/fonts.conf" mono TELVELIX.exe
