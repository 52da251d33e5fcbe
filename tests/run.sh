#!/usr/bin/env bash
# The test command: builds the program, the tests and the station directory stand-in (stubs/),
# starts the stand-in and runs the tests on a virtual display; the program's requests reach the
# stand-in through http_proxy, as when it is started with start.sh. Every restore and build comes
# before http_proxy is set, since NuGet would send its own requests through it too.
set -e
cd "$(dirname "$0")/.."
dotnet build stubs/StationDirectory.vbproj
dotnet build tests/WindowsApplication1.Tests.vbproj
mono stubs/bin/Debug/net48/StationDirectory.exe & trap "kill $!" EXIT
for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/8765) 2>/dev/null && break; sleep 0.2; done
MONO_IOMAP=all http_proxy=http://127.0.0.1:8765 xvfb-run -a dotnet test --no-build tests/WindowsApplication1.Tests.vbproj
