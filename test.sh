#!/bin/bash
# Builds and runs the tests: MariaDB and a display are started as start.sh does.
set -e
cd "$(dirname "$0")"
./db-start.sh
. ./display.sh
. ./printer.sh
DOTNET_CLI_UI_LANGUAGE=en dotnet test tests "$@"
