#!/usr/bin/env bash
# Starts the built program under Mono with WINSAT_DATASTORE pointing at a scratch copy of
# stubs/DataStore, the stand-in for Windows' WinSAT DataStore folder, so Apply leaves the sample alone.
set -euo pipefail
cd "$(dirname "$0")/.."
export WINSAT_DATASTORE="$(mktemp -d)/DataStore"
cp -r stubs/DataStore "$WINSAT_DATASTORE"
echo "DataStore: $WINSAT_DATASTORE"
exec mono src/bin/Debug/net48/WindowsApplication1.exe
