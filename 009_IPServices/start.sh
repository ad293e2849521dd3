#!/bin/bash
# Starts 009's web services as they are hosted: builds 009 (and the licence service's stand-in, stubs/LicenseService),
# lays out the site in 009_IPServices/bin/site (bin/, the .asmx files, Web.config, Scripts/) and runs xsp4 on it in
# the background on 127.0.0.1:$IPSERVICES_PORT (default 8089), beside the SQL Server stand-in (stubs/SqlServer/start.sh,
# port IP_SQL_PORT, default 14330). Then makes the service databases and the demo account 999999
# (src/Scripts/setup-databases.sh). Log: bin/xsp4-<port>.log. Stop: 009_IPServices/stop.sh.
set -e
here="$(cd "$(dirname "$0")" && pwd)"
root="$(cd "$here/.." && pwd)"
port="${IPSERVICES_PORT:-8089}"
sqlport="${IP_SQL_PORT:-14330}"
site="$here/bin/site"
pidfile="$here/bin/xsp4-$port.pid"
log="$here/bin/xsp4-$port.log"
mkdir -p "$here/bin"
# one start at a time (test projects may call this script in parallel)
if command -v flock >/dev/null; then exec 8>"$here/bin/start.lock"; flock 8; fi

# the SQL Server stand-in, unless something listens on its port already
(exec 3<>"/dev/tcp/127.0.0.1/$sqlport") 2>/dev/null || IP_SQL_PORT="$sqlport" "$root/stubs/SqlServer/start.sh" 8>&-

listening() { (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; }
if [ -f "$pidfile" ] && kill -0 "$(cat "$pidfile")" 2>/dev/null && listening; then
  echo "IPServices already running on http://127.0.0.1:$port/ (pid $(cat "$pidfile"))"
  exit 0
fi
if listening; then
  echo "port $port is already in use by another program" >&2
  exit 1
fi

# build: 009 and the licence stand-in (which serves Integration.asmx), and xsp4 made to run on this Mono
build="$here/bin/build.log"
{ dotnet build "$here/src/IPServices.vbproj" -nologo -v q && dotnet build "$root/stubs/LicenseService/LicenseService.vbproj" -nologo -v q; } >"$build" 2>&1 || { cat "$build" >&2; exit 1; }
"$root/stubs/Xsp4/build.sh"

# the site: assemblies in bin/, the services' .asmx files (Integration.asmx from the licence stand-in), Web.config, Scripts/
rm -rf "$site"
mkdir -p "$site/bin" "$site/App_Data" "$site/downloads/forms"
cp "$here/src/bin/Debug/net48/"*.dll "$site/bin/"
cp "$root/stubs/LicenseService/bin/Debug/net48/LicenseService.dll" "$site/bin/"
cp "$root/stubs/Xsp4/bin/xsp4/"* "$site/bin/"
cp "$here/src/"*.asmx "$site/"
cp "$root/stubs/LicenseService/Integration.asmx" "$site/"
cp -r "$here/src/Scripts" "$site/"
sed -e "s/127\.0\.0\.1,14330/127.0.0.1,$sqlport/g" -e "s#127\.0\.0\.1:8089/#127.0.0.1:$port/#g" "$here/src/Web.config" >"$site/Web.config"

cd "$site"
MONO_IOMAP=all nohup mono "$site/bin/xsp4.exe" --nonstop --address 127.0.0.1 --port "$port" --root "$site" >"$log" 2>&1 8>&- &
echo $! >"$pidfile"
for i in $(seq 1 100); do
  if listening; then break; fi
  if ! kill -0 "$(cat "$pidfile")" 2>/dev/null; then cat "$log" >&2; exit 1; fi
  sleep 0.2
done
listening || { echo "xsp4 did not start (see $log)" >&2; exit 1; }
# the first request starts the ASP.NET application
curl -s -f -m 120 -o /dev/null "http://127.0.0.1:$port/IPConfiguration.asmx?wsdl" || { echo "IPServices do not answer (see $log)" >&2; exit 1; }
echo "IPServices running on http://127.0.0.1:$port/ (pid $(cat "$pidfile")), site in $site"

IPSERVICES_URL="http://127.0.0.1:$port" IP_SQL_PORT="$sqlport" "$here/src/Scripts/setup-databases.sh"
