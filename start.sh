#!/usr/bin/env bash
# Builds LORVAVEX One if needed, lays out its bundled data where its code looks for it (in the
# folder it starts in), puts the stand-ins of stubs/ in place and starts it under Mono.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/src/TalreRia.vbproj" -nologo -v q -clp:ErrorsOnly
cd "$here/src/bin/Debug/net48"
mkdir -p 'C:\Program Files\LORVAVEX One\Pictures'
cp "$here"/src/Data/Pictures/*.jpg 'C:\Program Files\LORVAVEX One\Pictures/'
cp "$here/src/Data/pause40.jpg" 'C:\Program Files\LORVAVEX One\pause40.jpg'
cp "$here/src/Data/play40.jpg" 'C:\Program Files\LORVAVEX One\play40.jpg'
# The licence server's address goes through a proxy on this machine that no one serves.
export PATH="$here/stubs:$PATH" BROWSER="$here/stubs/browser" http_proxy=http://127.0.0.1:9
exec mono "LORVAVEX One.exe" "$@"
