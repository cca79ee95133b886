#!/bin/bash
# Starts Prirolio here: MariaDB (started, and its databases made, when needed), then the program under Mono,
# under xvfb-run when there is no display. Log in as admin@example.com / demo.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all PATH="$PWD/stubs/shell:$PATH"
002_Prirolio/db/start-db.sh
[ -f 002_Prirolio/src/bin/Debug/Prirolio.exe ] || dotnet build 002_Prirolio/src/Prirolio.vbproj -nologo -clp:ErrorsOnly -v:q
cd 002_Prirolio/src/bin/Debug
if [ -n "${DISPLAY:-}" ]; then exec mono Prirolio.exe "$@"; else exec xvfb-run -a -s "-screen 0 1920x1200x24" mono Prirolio.exe "$@"; fi
