#!/bin/bash
# Starts ElnoNix under Mono from the program's folder, with the stand-in server and FTP running,
# inside xvfb-run when there is no display.
cd "$(dirname "$0")" || exit 1
if [ -z "$DISPLAY" ]; then exec xvfb-run -a -s "-screen 0 1280x1024x24" "$0" "$@"; fi
[ -f src/bin/Debug/net48/ElnoNix.exe ] || dotnet build -v q src/ElnoNix.vbproj >/dev/null || exit 1
source ./ambiente.sh || exit 1
cd src/bin/Debug/net48 && mono ElnoNix.exe "$@"
