#!/usr/bin/env bash
# Builds IT-Save and starts it under Mono with the stand-ins named in README.md, on an Xvfb
# display of its own when there is none. Returns when the last copy of the program has ended
# (the program restarts itself as a new process), and then stops the stand-ins.
set -eu
cd "$(dirname "$0")"
dotnet build src/ITSave.vbproj -c Release -nologo -v q
dotnet build stubs/SqlServer/SqlServer.vbproj -c Release -nologo -v q
program="$PWD/src/bin/Release/net48/IT-Save.exe"
helpers=()
trap 'kill ${helpers[@]+"${helpers[@]}"} 2>/dev/null' EXIT

if [ -z "${DISPLAY:-}" ]; then
    display=90
    while [ -e "/tmp/.X11-unix/X$display" ]; do display=$((display + 1)); done
    Xvfb ":$display" -screen 0 1280x800x24 -nolisten tcp &
    helpers+=($!)
    export DISPLAY=":$display"
fi

# SQL Server stand-in on the port that IT-Save.exe.config names.
mono stubs/SqlServer/bin/Release/net48/SqlServer.exe 14330 "$PWD/IT-Save.db" src/IT-Save.sql &
helpers+=($!)
# Update server on the port that IT-Save.exe.config names.
python3 -m http.server --bind 127.0.0.1 14331 --directory update-server >/dev/null 2>&1 &
helpers+=($!)
sleep 1

# The first copy may restart itself and end with any status; the stand-ins stay for the new one.
mono "$program" "$@" || true
while pgrep -f -- "$program" >/dev/null; do sleep 2; done
