#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, starts the stand-in server, and runs the tests under Xvfb and Mono.
set -euo pipefail
cd "$(dirname "$0")/.."
bash stubs/server/start-server.sh
dotnet build tests/SmartIMSFileIntegration.Tests.vbproj -nologo -v q -clp:ErrorsOnly
out=tests/bin/Debug/net48
# The runner is run from the program's folder, so that Application.StartupPath is that folder, as it is for the exe.
cp "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472/* "$out/"
set +e
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$out/xunit.console.exe" "$out/SmartIMSFileIntegration.Tests.dll" \
  -noshadow -parallel none -xml "$out/results.xml" "$@"
rc=$?
set -e
python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
print(f"{a.get('passed')} passed, {a.get('failed')} failed, {a.get('skipped')} skipped")
PY
exit $rc
