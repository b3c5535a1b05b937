#!/usr/bin/env bash
# Starts TELVELIX on this machine (Mono, needs DISPLAY) with the stand-ins of stubs/: builds the program and the
# stand-in results server, starts the server at the URL of stubs/TELVELIX.exe.config (stopped when the program
# ends), puts that config beside TELVELIX.exe, makes numbers4.db from src/numbers4.sql where it is missing, and
# runs the program with stubs/fonts.conf. Mono saves the user settings that still hold their built-in defaults as
# empty values (user.config), which the next start would read: those are dropped first.
set -eu
top=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$top/src/TELVELIX.vbproj" -v quiet -nologo
dotnet build "$top/stubs/ResultsServer.vbproj" -v quiet -nologo
url=$(sed -n 's:.*<value>\(http[^<]*\)</value>.*:\1:p' "$top/stubs/TELVELIX.exe.config")
mono "$top/stubs/bin/Debug/net48/ResultsServer.exe" "$url" "$top/stubs/draws.txt" &
server=$!
trap 'kill $server' EXIT
find "${XDG_DATA_HOME:-$HOME/.local/share}/TELVELIX" -name user.config -exec sed -z -i 's#<setting name="[^"]*" serializeAs="String">[[:space:]]*<value>[[:space:]]*</value>[[:space:]]*</setting>##g' {} + 2>/dev/null || true
cd "$top/src/bin/Debug/net48"
cp "$top/stubs/TELVELIX.exe.config" .
[ -f numbers4.db ] || sqlite3 numbers4.db < numbers4.sql
FONTCONFIG_FILE="$top/stubs/fonts.conf" mono TELVELIX.exe
