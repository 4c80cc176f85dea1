#!/usr/bin/env bash
# Builds and starts the program with the stand-ins of stubs/: bash start.sh [restaurant id]
set -e
repo=$(cd "$(dirname "$0")" && pwd)
home=${EVREVO_HOME:-$HOME/evrevo}
dotnet build "$repo/src/Evrevo.vbproj" -nologo -v q
bash "$repo/stubs/services.sh"
bash "$repo/stubs/layout.sh" "$home" "${1:-000001}"
cd "$home"
export LANG=pt_BR.UTF-8 BROWSER=${BROWSER:-$repo/stubs/browser.sh}
if [ -n "$DISPLAY" ]; then exec mono "$repo/src/bin/Debug/net48/Evrevo.exe"; fi
exec xvfb-run -a -s "-screen 0 1920x1080x24" mono "$repo/src/bin/Debug/net48/Evrevo.exe"
