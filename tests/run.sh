#!/usr/bin/env bash
# Builds the program and its tests, then runs the xunit tests under Mono inside Xvfb against the local MariaDB.
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/DataDemon.Tests.vbproj -v q -nologo -clp:ErrorsOnly || exit 1
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48)/xunit.console.exe
out=tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a mono "$runner" "$out/DataDemon.Tests.dll" -noshadow -xml "$out/results.xml"
code=$?
python3 - "$out/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
a = ET.parse(sys.argv[1]).getroot().find('assembly')
print(f"{int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {int(a.get('skipped'))} skipped")
PY
exit $code
