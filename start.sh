#!/usr/bin/env bash
# Starts BRAVONO with the stand-ins (README); builds it first when it isn't built.
set -e
cd "$(dirname "$0")"
exe=src/bin/Debug/net48/BRAVONO.exe
[ -f "$exe" ] || dotnet build src/BRAVONO.vbproj -v q -nologo
exe=$(pwd)/$exe
. stubs/env.sh
bash stubs/db.sh >/dev/null
bash stubs/printer.sh >/dev/null
cd "$BRAVONO_SHARE"
if [ -z "$DISPLAY" ]; then exec xvfb-run -a mono "$exe" "$@"; else exec mono "$exe" "$@"; fi
