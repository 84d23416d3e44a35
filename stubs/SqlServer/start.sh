#!/usr/bin/env bash
# Starts the SQL Server stand-in (TDS 7.4 in front of PostgreSQL) in the background, building it
# first when needed, and waits until it listens. Run it after PostgreSQL is up and database/ is
# loaded. Arguments name=value override SqlServer.conf (listen, port, postgres).
# "start.sh stop" stops the stand-in this script started. Log: bin/standin/standin.log
set -euo pipefail
here="$(cd "$(dirname "$0")" && pwd)"
out="$here/bin/standin"
pidfile="$out/standin.pid"
log="$out/standin.log"

if [ "${1:-}" = stop ]; then
  if [ -f "$pidfile" ]; then kill "$(cat "$pidfile")" 2>/dev/null || true; rm -f "$pidfile"; fi
  exit 0
fi

setting() {   # the value of a setting: a name=value argument, else SqlServer.conf
  local name=$1 v; shift
  v=$(grep -E "^$name=" "$here/SqlServer.conf" | tail -1 | cut -d= -f2-)
  for a in "$@"; do case $a in "$name="*) v=${a#*=} ;; esac; done
  echo "$v"
}
host=$(setting listen "$@"); port=$(setting port "$@")
listening() { (exec 3<>"/dev/tcp/$host/$port") 2>/dev/null; }

if listening; then echo "SQL Server stand-in: $host:$port already listens"; exit 0; fi

if [ ! -f "$out/SqlServer.dll" ] || [ -n "$(find "$here" -maxdepth 1 -type f ! -name '*.sh' -newer "$out/SqlServer.dll")" ]; then
  dotnet build "$here/SqlServer.vbproj" -c Release -o "$out" -nologo -v q >/dev/null
fi

mkdir -p "$out"
nohup dotnet "$out/SqlServer.dll" "$@" >"$log" 2>&1 &
echo $! >"$pidfile"
for _ in $(seq 1 120); do
  if listening; then echo "SQL Server stand-in listens on $host:$port (pid $(cat "$pidfile"))"; exit 0; fi
  if ! kill -0 "$(cat "$pidfile")" 2>/dev/null; then break; fi
  sleep 0.5
done
echo "SQL Server stand-in did not start; its log:" >&2
cat "$log" >&2
exit 1
