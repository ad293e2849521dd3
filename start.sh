#!/usr/bin/env bash
# Starts the desktop program (007) the way its users start it, with everything it needs on this machine:
# the printer stand-in (stubs/Printer), the SQL Server stand-in with the service databases and the demo
# account 999999 and 009's web services under xsp4 (009_IPServices/start.sh), then builds 007 when its
# program is missing and runs `mono InsurancePro.exe` on $DISPLAY (under xvfb-run when there is none).
# Arguments are handed on to the program (e.g. -RESETSETTINGS). The services keep running afterwards:
# 009_IPServices/stop.sh and stubs/SqlServer/stop.sh stop them.
set -e
root="$(cd "$(dirname "$0")" && pwd)"
export MONO_IOMAP=all
"$root/stubs/Printer/start.sh"
"$root/009_IPServices/start.sh"
out="$root/007_InsurancePro/src/bin/Debug/net48"
mkdir -p "$root/007_InsurancePro/src/bin"
dotnet build "$root/007_InsurancePro/src/InsurancePro.vbproj" -nologo -v q >"$root/007_InsurancePro/src/bin/build.log" 2>&1 || { cat "$root/007_InsurancePro/src/bin/build.log" >&2; exit 1; }
cd "$out"
if [ -n "$DISPLAY" ]; then exec mono InsurancePro.exe "$@"; else exec xvfb-run -a mono InsurancePro.exe "$@"; fi
