#!/usr/bin/env bash
# The README's start command: installs what is missing, builds if needed, sets up the stand-ins of stubs/
# and starts the program under Mono, on the current X display or, when none is set, on an Xvfb of its own.
set -e
cd "$(dirname "$0")"
bash .ci/install
dotnet build src/ReleaseCalendarCreator.vbproj
bash stubs/help-server.sh
. .ci/display
cd src/bin/Debug/net48
MONO_IOMAP=all mono ReleaseCalendarCreator.exe
