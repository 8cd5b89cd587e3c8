#!/usr/bin/env bash
# Builds BackEnd.sln and runs every test assembly under tests/ with the xunit console runner on Mono,
# with a display from Xvfb. Ends with the line "N passed, N failed".
set -u
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build BackEnd.sln -c Release -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
results=$(mktemp -d)
failed_run=0
for dll in tests/*/bin/Release/net48/*.Tests.dll; do
  name=$(basename "$dll" .dll)
  xvfb-run -a mono "$runner" "$dll" -appdomains required -noshadow -xml "$results/$name.xml" || failed_run=1
done
python3 - "$results" "$failed_run" <<'PY'
import glob, sys, xml.etree.ElementTree as ET
passed = failed = 0
for f in glob.glob(sys.argv[1] + "/*.xml"):
    for a in ET.parse(f).getroot().iter("assembly"):
        passed += int(a.get("passed")); failed += int(a.get("failed")) + int(a.get("errors"))
if sys.argv[2] == "1" and failed == 0:
    failed = 1
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed else 0)
PY
