#!/bin/bash
# xsp4 stand-in: Debian's mono-xsp4 (4.2) stops at start on Mono 6.8 (TypeLoadException: Mono.Security.Protocol.Tls
# is gone). This writes bin/xsp4/xsp4.exe, a copy of the installed /usr/lib/mono/4.5/xsp4.exe whose references to
# those types point at bin/xsp4/Xsp4Tls.dll (Tls/: the types, HTTPS not available). Run: mono bin/xsp4/xsp4.exe ...
# A site it serves needs both files in its bin/ too (the ASP.NET domain loads xsp4 by name and the copy is not in the GAC).
set -e
here="$(cd "$(dirname "$0")" && pwd)"
src="${XSP4_EXE:-/usr/lib/mono/4.5/xsp4.exe}"
out="$here/bin/xsp4"
[ -f "$src" ] || { echo "xsp4 is not installed ($src): apt-get install mono-xsp4" >&2; exit 1; }
if [ -f "$out/xsp4.exe" ] && [ -f "$out/Xsp4Tls.dll" ] && [ -z "$(find "$here/Tls" "$here/Patch" "$src" -newer "$out/xsp4.exe" \( -name '*.cs' -o -name '*.csproj' -o -name xsp4.exe \))" ]; then
  exit 0
fi
mkdir -p "$out"
log="$here/bin/build.log"
{ dotnet build "$here/Tls/Xsp4Tls.csproj" -c Release -nologo -v q && dotnet build "$here/Patch/Xsp4Patch.csproj" -c Release -nologo -v q; } >"$log" 2>&1 || { cat "$log" >&2; exit 1; }
cp "$here/Tls/bin/Release/net48/Xsp4Tls.dll" "$out/"
dotnet "$here/Patch/bin/Release/net10.0/Xsp4Patch.dll" "$src" "$out/Xsp4Tls.dll" "$out/xsp4.exe" >>"$log"
