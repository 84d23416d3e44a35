#!/usr/bin/env bash
# Prepares this machine to build and run the program: installs what it lacks (Mono, Xvfb,
# PostgreSQL), starts PostgreSQL, gives it a printer, loads database/, and starts the SQL Server
# stand-in.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)

need=()
command -v mono >/dev/null 2>&1 || need+=(mono-complete)
command -v xvfb-run >/dev/null 2>&1 || need+=(xvfb xauth)
command -v pg_ctlcluster >/dev/null 2>&1 || need+=(postgresql)
if [ ${#need[@]} -gt 0 ]; then
  export DEBIAN_FRONTEND=noninteractive
  apt-get update -q
  apt-get install -y -q "${need[@]}"
fi

bash "$top/scripts/printer.sh"

# GARSAZA_DB and GARSAZA_PORT pick another database and stand-in port (default garsaza, 1433).
bash "$top/database/load.sh"
bash "$top/stubs/SqlServer/start.sh" port="${GARSAZA_PORT:-1433}"
