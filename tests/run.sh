#!/bin/bash
# Builds the solution and runs the NUnit tests under Xvfb; prints "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
dotnet build CU2021.sln -nologo -v q
mkdir -p "$HOME/Desktop"
set +e
LANG=it_IT.UTF-8 MONO_IOMAP=all TEMP=/tmp xvfb-run -a mono "$HOME/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
  tests/CU2021.Tests/bin/Debug/net48/CU2021.Tests.dll --work=tests/CU2021.Tests/bin "$@"
esito=$?
set -e
python3 - <<'PY'
import xml.etree.ElementTree as ET
r = ET.parse("tests/CU2021.Tests/bin/TestResult.xml").getroot()
print(f"{r.get('passed')} passed, {r.get('failed')} failed")
PY
exit $esito
