#!/bin/bash
# Starts Kasif: first the stand-in server (stubs/Server, standing in for the maker's servers, on the address
# "StandInServer" of src/app.config), in the background and stopped when this script ends; then the program from
# its output folder, with MONO_IOMAP=all, under xvfb-run when there is no display.
# Builds nothing: build first with `dotnet build src/Kasif.vbproj && dotnet build stubs/Server`.
# Its arguments go to the stand-in server: `./start.sh 8765 hesapsiz` starts it knowing no account for any computer
# code, so the program opens its registration panel (the registration is refused).
cd "$(dirname "$0")" || exit 1
mono stubs/Server/bin/Debug/net48/Server.exe "$@" &
SERVER=$!
trap 'kill $SERVER 2>/dev/null' EXIT
trap 'exit 1' INT TERM
for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/8765) 2>/dev/null && break; sleep 0.1; done
cd src/bin/Debug || exit 1
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then
    mono Kasif.exe
else
    xvfb-run -a mono Kasif.exe
fi
