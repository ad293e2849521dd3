#!/bin/bash
# Stops the xsp4 that start.sh started on port IPSERVICES_PORT (default 8089). The SQL Server stand-in keeps running
# (stubs/SqlServer/stop.sh stops it).
here="$(cd "$(dirname "$0")" && pwd)"
port="${IPSERVICES_PORT:-8089}"
pidfile="$here/bin/xsp4-$port.pid"
if [ -f "$pidfile" ]; then
  pid="$(cat "$pidfile")"
  if kill "$pid" 2>/dev/null; then
    for i in $(seq 1 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
    echo "stopped IPServices (pid $pid)"
  fi
  rm -f "$pidfile"
else
  echo "no IPServices running on port $port"
fi
