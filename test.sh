#!/usr/bin/env bash
# Builds every part and runs all tests under Mono, in one Xvfb display (the tests open Windows Forms).
set -eo pipefail
cd "$(dirname "$0")"
dotnet build 001_part/tests/part.Tests.vbproj -nologo -v q
dotnet build 002_AxMSVidCtlLib/tests/AxMSVidCtlLib.Tests.csproj -nologo -v q
dotnet build 002_AxMSVidCtlLib/example/Example.csproj -nologo -v q
tests="001_part/tests/bin/Debug/part.Tests.dll 002_AxMSVidCtlLib/tests/bin/Debug/AxMSVidCtlLib.Tests.dll"
for t in $tests; do rm -f "$(dirname "$t")/results.xml"; done
status=0
xvfb-run -a -s "-screen 0 1280x1024x24" bash -c '
  status=0
  for dll in "$@"; do
    (cd "$(dirname "$dll")" && MONO_IOMAP=all mono xunit.console.exe "$(basename "$dll")" -parallel none -xml results.xml) || status=1
  done
  exit $status' _ $tests || status=1
python3 - $(for t in $tests; do echo "$(dirname "$t")/results.xml"; done) <<'PY'
import sys, xml.etree.ElementTree as ET
p = f = 0
for path in sys.argv[1:]:
    for a in ET.parse(path).getroot().iter("assembly"):
        p += int(a.get("passed")); f += int(a.get("failed")) + int(a.get("errors", 0))
print(f"{p} passed, {f} failed")
PY
exit $status
