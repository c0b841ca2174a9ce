#!/usr/bin/env bash
# Builds IT-Save and starts it under Mono with the stand-ins named in README.md, on an Xvfb
# display of its own when there is none. Returns when the last copy of the program has ended
# (the program restarts itself as a new process).
set -eu
cd "$(dirname "$0")"
dotnet build src/ITSave.vbproj -c Release -nologo -v q
program="$PWD/src/bin/Release/net48/IT-Save.exe"

if [ -z "${DISPLAY:-}" ]; then
    display=90
    while [ -e "/tmp/.X11-unix/X$display" ]; do display=$((display + 1)); done
    Xvfb ":$display" -screen 0 1280x800x24 -nolisten tcp &
    xvfb=$!
    trap 'kill $xvfb' EXIT
    export DISPLAY=":$display"
    sleep 1
fi

mono "$program" "$@"
while pgrep -f "mono $program" >/dev/null; do sleep 2; done
