#!/bin/bash
# SQL Server stand-in: builds it if needed, starts it in the background and waits until it listens.
# Port: env IP_SQL_PORT (default 14330). Data folder: env IP_SQL_DATA (default stubs/SqlServer/bin/data, ignored by git).
# Makes Mono trust the server's self-signed TLS certificate (env IP_SQL_CERT, default ~/.config/ip-sqlserver-standin/server.crt), so Encrypt=True works.
set -e
here="$(cd "$(dirname "$0")" && pwd)"
port="${IP_SQL_PORT:-14330}"
data="${IP_SQL_DATA:-$here/bin/data}"
dll="$here/bin/Release/net10.0/SqlServerStandIn.dll"
cert="${IP_SQL_CERT:-${XDG_CONFIG_HOME:-$HOME/.config}/ip-sqlserver-standin}"   # one certificate for every instance and clone on this machine
pidfile="$here/bin/sqlserver-$port.pid"
log="$here/bin/sqlserver-$port.log"
mkdir -p "$data" "$here/bin"
# one start at a time (test projects may call this script in parallel)
if command -v flock >/dev/null; then exec 9>"$here/bin/start.lock"; flock 9; fi

listening() { (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; }
# Mono checks the certificate when the connection string says Encrypt=True: the certificate goes into Mono's user trust
# store (~/.config/.mono/new-certs/Trust/<subject hash>.0), in place of an older one of the stand-in.

trust() {
  local crt="$cert/server.crt"
  [ -f "$crt" ] || return 0
  if ! command -v openssl >/dev/null; then
    command -v cert-sync >/dev/null && cert-sync --quiet --user "$crt" >/dev/null 2>&1
    return 0
  fi
  local dir="${XDG_CONFIG_HOME:-$HOME/.config}/.mono/new-certs/Trust"
  mkdir -p "$dir"
  local h fp f found=
  h="$(openssl x509 -in "$crt" -noout -hash)"
  fp="$(openssl x509 -in "$crt" -noout -fingerprint -sha256)"
  # the subject is the stand-in's own, so another certificate under its hash is a stale one of the stand-in
  for f in "$dir/$h".*; do
    [ -f "$f" ] || continue
    if [ "$(openssl x509 -in "$f" -noout -fingerprint -sha256 2>/dev/null)" = "$fp" ]; then found=1; else rm -f "$f"; fi
  done
  [ -n "$found" ] || cp "$crt" "$dir/$h.0"
}

if [ -f "$pidfile" ] && kill -0 "$(cat "$pidfile")" 2>/dev/null && listening; then
  trust
  echo "SQL Server stand-in already running on 127.0.0.1:$port (pid $(cat "$pidfile"))"
  exit 0
fi
if listening; then
  echo "port $port is already in use by another program" >&2
  exit 1
fi

if [ ! -f "$dll" ] || [ -n "$(find "$here" -maxdepth 1 \( -name '*.cs' -o -name '*.csproj' \) -newer "$dll")" ]; then
  (cd "$here" && dotnet build -c Release -nologo -v q SqlServer.csproj >"$here/bin/build.log" 2>&1) || { cat "$here/bin/build.log" >&2; exit 1; }
fi

nohup dotnet "$dll" --port "$port" --data "$data" --cert "$cert" >"$log" 2>&1 9>&- &
echo $! >"$pidfile"
for i in $(seq 1 100); do
  if listening; then break; fi
  if ! kill -0 "$(cat "$pidfile")" 2>/dev/null; then cat "$log" >&2; exit 1; fi
  sleep 0.2
done
listening || { echo "SQL Server stand-in did not start (see $log)" >&2; exit 1; }

trust
echo "SQL Server stand-in running on 127.0.0.1:$port (pid $(cat "$pidfile")), data in $data"
