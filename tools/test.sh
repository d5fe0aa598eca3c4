#!/usr/bin/env bash
# Builds the whole program (Tarifrechner.slnx) and runs every test project under Mono and Xvfb
# with the net48 console runner of xunit; the last line reads "N passed, N failed".
set -u
cd "$(dirname "$0")/.."
export MONO_IOMAP=all LANG=de_DE.UTF-8
if ! dotnet build Tarifrechner.slnx -nologo -v q -clp:ErrorsOnly; then
  echo "0 passed, 1 failed"; exit 1
fi
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
pass=0; fail=0
for dll in tests/*/bin/Debug/*.Tests.dll; do
  xml=$(mktemp --suffix=.xml); rm -f "$xml"
  timeout 1200 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" "$dll" -noappdomain -parallel none -xml "$xml"
  read -r p f < <(python3 - "$xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse(sys.argv[1]).getroot().find("assembly")
    print(a.get("passed"), int(a.get("failed")) + int(a.get("errors", "0")))
except Exception:
    print(0, 1)
PY
)
  pass=$((pass + p)); fail=$((fail + f)); rm -f "$xml"
done
echo "$pass passed, $fail failed"
[ "$fail" -eq 0 ]
