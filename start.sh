#!/usr/bin/env bash
# The start command: builds the program and the station directory stand-in (stubs/), starts the
# stand-in and runs the program with Mono, its requests going to the stand-in through http_proxy.
# With no DISPLAY set, it shows the window on a virtual display, :99.
set -e
cd "$(dirname "$0")"
dotnet build src/WindowsApplication1.vbproj
dotnet build stubs/StationDirectory.vbproj
if [ -z "$DISPLAY" ]; then Xvfb :99 -screen 0 1024x768x24 & export DISPLAY=:99; fi
mono stubs/bin/Debug/net48/StationDirectory.exe & trap "kill 0" EXIT
cd src/bin/Debug/net48
MONO_IOMAP=all http_proxy=http://127.0.0.1:8765 mono WindowsApplication1.exe
