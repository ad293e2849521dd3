#!/bin/bash
# SQL Server stand-in: stops the server that start.sh started on port IP_SQL_PORT (default 14330).
here="$(cd "$(dirname "$0")" && pwd)"
port="${IP_SQL_PORT:-14330}"
pidfile="$here/bin/sqlserver-$port.pid"
if [ -f "$pidfile" ]; then
  pid="$(cat "$pidfile")"
  if kill "$pid" 2>/dev/null; then
    for i in $(seq 1 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
    echo "stopped SQL Server stand-in (pid $pid)"
  fi
  rm -f "$pidfile"
else
  echo "no SQL Server stand-in running on port $port"
fi
