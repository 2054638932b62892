#!/usr/bin/env bash
# Starts the stand-in server, builds the program and starts it with a profile ID: bash start.sh <ProfileID>
# Without a display it runs under Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
bash stubs/server/start-server.sh
dotnet build src/SmartIMSFileIntegration.vbproj -nologo -v q -clp:ErrorsOnly
cd src/bin/Debug/net48
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then exec mono SmartIMSFileIntegration.exe "$@"; fi
exec xvfb-run -a -s "-screen 0 1280x1024x24" mono SmartIMSFileIntegration.exe "$@"
