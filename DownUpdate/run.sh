#!/usr/bin/env bash
# Starts DownUpdate on this machine against the stand-in update server (stubs/UpdateServer).
# The vendor's server can't be had: the stand-in serves a folder of files made here (the built
# DownUpdate.exe, the jalvelix.exe stand-in, small placeholders for the rest) as a HTTP proxy, and
# http_proxy points DownUpdate at it; the URLs in UpdateForm stay. Needs a display (xvfb-run -a here).
set -euo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
port=${DOWNUPDATE_PORT:-18480}
for p in DownUpdate/src/DownUpdate.vbproj stubs/UpdateServer/UpdateServer.vbproj stubs/JalvelixStandIn/JalvelixStandIn.vbproj; do
  dotnet build "$p" -v q -clp:NoSummary -nologo >/dev/null
done
tmp=$(mktemp -d)
served=$tmp/prg
mkdir -p "$served/sq" "$served/mk" "$served/mk-MK"
cp DownUpdate/src/bin/Debug/DownUpdate.exe "$served/DownUpdate.exe"
cp stubs/JalvelixStandIn/bin/Debug/JalvelixStandIn.exe "$served/Jalvelix.exe"
for f in mysql.exe newfirma.sql sq/Jalvelix.resources.dll mk/Jalvelix.resources.dll mk-MK/Jalvelix.resources.dll itextsharp.dll; do
  echo "placeholder $f served by the stand-in update server (stubs/UpdateServer)" > "$served/$f"
done
mono stubs/UpdateServer/bin/Debug/UpdateServer.exe "$port" "$tmp" &
server=$!
trap 'kill $server; rm -rf "$tmp"' EXIT
sleep 1
export http_proxy=http://127.0.0.1:$port
mono DownUpdate/src/bin/Debug/DownUpdate.exe "$@"
