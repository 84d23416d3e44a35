#!/usr/bin/env bash
# Starts the program: prepares the machine (scripts/setup.sh), builds, and runs garsaza.exe
# under Mono (under Xvfb when there is no display).
set -euo pipefail
top=$(cd "$(dirname "$0")" && pwd)
cd "$top"
bash scripts/setup.sh
dotnet build src/garsaza.vbproj -v q -nologo
cd src/bin/Debug/net48
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then exec mono garsaza.exe; else exec xvfb-run -a -s "-screen 0 1280x1024x24" mono garsaza.exe; fi
