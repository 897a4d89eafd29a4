#!/bin/bash
# Builds the program and runs its tests with dotnet test under Mono, inside xvfb-run when there is
# no display.
cd "$(dirname "$0")" || exit 1
if [ -z "$DISPLAY" ]; then exec xvfb-run -a -s "-screen 0 1280x1024x24" "$0" "$@"; fi
source ./ambiente.sh || exit 1
dotnet test tests/ElnoNix.Tests "$@"
