#!/bin/bash
# Builds and starts the program: MariaDB with the settings it needs, a data folder holding the
# password file c:\infodsp\PMR.DP, the Spanish culture and a display.
set -e
cd "$(dirname "$0")"
./db-start.sh
dotnet build src -c Release -o build -v q -nologo
DATA=${JALRENOR_DATA:-$HOME/jalrenor}
mkdir -p "$DATA"
printf '%s\n' "${JALRENOR_DB_PASSWORD:-jalrenor}" > "$DATA/c:\\infodsp\\PMR.DP"
. ./display.sh
. ./printer.sh
cd "$DATA"
exec mono "$OLDPWD/build/QUABEVIA1.exe"
