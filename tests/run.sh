#!/bin/bash
# Builds the program, the stand-ins and the tests, then runs every test under Mono and Xvfb.
# Ends with the line "N passed, N failed"; exits non-zero when a test fails.
set -e
cd "$(dirname "$0")/.."
bash db/start.sh
dotnet build tests/BraroVio.Tests/BraroVio.Tests.vbproj -nologo -v q
OUT=tests/BraroVio.Tests/bin/Debug/net48
RUNNER=$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console" -path "*tools/net472/xunit.console.exe" | head -1)
XVFB=()
[ -z "$DISPLAY" ] && XVFB=(xvfb-run -a -s "-screen 0 1024x768x24")
set +e
rm -f "$OUT/results.xml"
# A home of its own: Mono's file dialog opens in the last folder kept in ~/.mono, and refuses every name while that folder is gone.
(cd "$OUT" && HOME=$(mktemp -d) MONO_IOMAP=all "${XVFB[@]}" mono "$RUNNER" BraroVio.Tests.dll -parallel none -noshadow -noappdomain -xml results.xml)
python3 - "$OUT/results.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
try:
    a = ET.parse(sys.argv[1]).getroot().find("assembly")
    passed, failed = int(a.get("passed")), int(a.get("failed")) + int(a.get("errors", "0"))
except Exception:
    passed, failed = 0, 1
print(f"{passed} passed, {failed} failed")
sys.exit(1 if failed or not passed else 0)
PY
