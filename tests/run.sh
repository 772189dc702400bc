#!/usr/bin/env bash
# Builds everything, then runs every test project under Mono (inside Xvfb, as windows open),
# and closes with the line "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build Reporteador.sln -nologo -v q -clp:ErrorsOnly || exit 1
export MONO_IOMAP=all
# The program reads its keys from the registry: the tests start from an empty one.
export MONO_REGISTRY_PATH=$(mktemp -d)
runner="$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
out=$(mktemp -d)
status=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  name=$(basename "$dll" .dll)
  xvfb-run -a mono "$runner" "$dll" -xml "$out/$name.xml" || status=1
done
python3 - "$out" <<'PY'
import glob, sys, xml.etree.ElementTree as ET
passed = failed = 0
for f in glob.glob(sys.argv[1] + "/*.xml"):
    for a in ET.parse(f).getroot().iter("assembly"):
        passed += int(a.get("passed", 0)); failed += int(a.get("failed", 0)) + int(a.get("errors", 0))
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed or passed == 0 else 0)
PY
[ $? -eq 0 ] && [ $status -eq 0 ]
