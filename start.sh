#!/usr/bin/env bash
# Builds and starts the installer under Mono, on $DISPLAY or else on its own Xvfb, with its stand-ins:
# the download server (stubs/server.sh) serving a Tuiter.zip of the stand-in app (stubs/TuiterApp)
# on 127.0.0.1:8765, which the built Installer.exe.config is pointed at, and the WScript.Shell stand-in
# (stubs/WScriptShell) beside Installer.exe. The server stops when the installer exits.
set -euo pipefail
cd "$(dirname "$0")"
for project in src/Installer.vbproj stubs/TuiterApp/Tuiter.vbproj stubs/WScriptShell/WScriptShell.vbproj; do
  dotnet build "$project"
done
out=src/bin/Debug/net48
cp stubs/WScriptShell/bin/Debug/net48/WScriptShell.dll "$out"
sed -i 's#key="DownloadUrl" value="[^"]*"#key="DownloadUrl" value="http://127.0.0.1:8765/Tuiter.zip"#' "$out/Installer.exe.config"
www=$(mktemp -d)
python3 -m zipfile -c "$www/Tuiter.zip" stubs/TuiterApp/bin/Debug/net48/Tuiter.exe
bash stubs/server.sh 8765 "$www" &
server=$!
trap 'kill $server' EXIT
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a)
MONO_IOMAP=all "${display[@]}" mono "$out/Installer.exe"
