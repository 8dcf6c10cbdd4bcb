#!/usr/bin/env bash
# Builds everything (the site into site/bin) and runs all tests under Mono; prints "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
dotnet build App.slnx -nologo -v q || exit 1
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
mkdir -p TestResults
MONO_IOMAP=all timeout 2400 mono "$runner" $(ls tests/*/bin/Debug/net48/*.Tests.dll) -parallel none -noappdomain -xml TestResults/results.xml
status=$?
python3 - <<'PY'
import xml.etree.ElementTree as ET
r = ET.parse("TestResults/results.xml").getroot()
total = lambda k: sum(int(a.get(k, 0)) for a in r.iter("assembly"))
print(f"{total('passed')} passed, {total('failed') + total('errors')} failed")
PY
exit $status
