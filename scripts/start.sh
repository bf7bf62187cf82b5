#!/usr/bin/env bash
# Starts the program with the database running and loaded; where there is no display,
# under Xvfb on :99 (a screenshot: DISPLAY=:99 import -window root shot.png). Run as root.
set -e
cd "$(dirname "$0")/.."
bash scripts/database.sh
dotnet build src
if [ -z "$DISPLAY" ]; then
    Xvfb :99 -screen 0 1280x800x24 &
    trap "kill $!" EXIT
    export DISPLAY=:99
    sleep 1
fi
mono src/bin/Debug/net48/ModernUIVBNET.exe
