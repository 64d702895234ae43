#!/usr/bin/env bash
# Builds every part and runs all tests under Mono, in one Xvfb display (the tests open Windows Forms);
# -noreset keeps the display open while one runner leaves and the next connects.
# Each assembly runs in the runner's own AppDomain (-noappdomain): unloading a test AppDomain can
# abort in libgdiplus while it frees fonts. The verdict comes from each runner's results.xml; a
# runner that ends abnormally after writing complete results is reported, not counted as a failure.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build 001_part/tests/part.Tests.vbproj -nologo -v q
dotnet build 002_AxMSVidCtlLib/tests/AxMSVidCtlLib.Tests.csproj -nologo -v q
dotnet build 002_AxMSVidCtlLib/example/Example.csproj -nologo -v q
tests="001_part/tests/bin/Debug/part.Tests.dll 002_AxMSVidCtlLib/tests/bin/Debug/AxMSVidCtlLib.Tests.dll"
for t in $tests; do rm -f "$(dirname "$t")/results.xml"; done
# A home of their own: Mono's file dialogs reopen the last folder kept in ~/.mono/mwf_config, and one
# since deleted (an earlier clone's) makes the save dialog stop on a message the tests don't answer.
home=$(mktemp -d) && trap 'rm -rf "$home"' EXIT
HOME="$home" xvfb-run -a -s "-screen 0 1280x1024x24 -noreset" bash -c '
  for dll in "$@"; do
    (cd "$(dirname "$dll")" && MONO_IOMAP=all timeout 1200 mono xunit.console.exe "$(basename "$dll")" -parallel none -noappdomain -xml results.xml) \
      || echo "note: the runner for $dll ended with status $?"
  done' _ $tests || true
python3 - $(for t in $tests; do echo "$(dirname "$t")/results.xml"; done) <<'PY'
import os, sys, xml.etree.ElementTree as ET
p = f = 0
for path in sys.argv[1:]:
    if not os.path.exists(path):
        print(f"no results: {path}"); f += 1; continue
    for a in ET.parse(path).getroot().iter("assembly"):
        p += int(a.get("passed")); f += int(a.get("failed")) + int(a.get("errors", 0))
print(f"{p} passed, {f} failed")
sys.exit(1 if f else 0)
PY
