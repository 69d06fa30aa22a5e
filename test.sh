#!/usr/bin/env bash
# Installs what a new machine lacks, builds the program and its tests, runs every test under Mono and Xvfb,
# then checks the project's size limits.
set -euo pipefail
cd "$(dirname "$0")"

packages="mono-runtime libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil libmono-system-configuration4.0-cil
 libmono-system-xml4.0-cil libmono-system-drawing4.0-cil libmono-system-data-datasetextensions4.0-cil
 libmono-system-runtime-serialization4.0-cil libmono-system-net-http4.0-cil libmono-system-xml-linq4.0-cil
 libmono-sqlite4.0-cil libgdiplus mono-devel sqlite3
 xvfb xauth python3-pyftpdlib"
missing=""
for p in $packages; do dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"; done
if [ -n "$missing" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
fi

dotnet build tests/VALVOFEN.Tests.vbproj -nologo -v q
# The runner gets a copy of its own: the tests write the program's configuration (the open database)
# into the configuration file of the running executable, as File > Open does.
mkdir -p tests/bin/runner
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/* tests/bin/runner/
runner=tests/bin/runner/xunit.console.exe
rm -f tests/bin/results.xml
# The runner's own exit code is not used: Mono now and then aborts in a finalizer as the process ends, after
# the results are written. The results file decides.
MONO_IOMAP=all timeout 3000 xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/bin/VALVOFEN.Tests.dll -parallel none -noshadow -noappdomain -verbose -xml tests/bin/results.xml || true
status=0
python3 - <<'PY' || status=1
import sys, xml.etree.ElementTree as ET
a = ET.parse("tests/bin/results.xml").getroot().find("assembly")
passed, failed = int(a.get("passed")), int(a.get("failed")) + int(a.get("errors", 0))
print(f"{passed} passed, {failed} failed, {int(a.get('skipped'))} skipped")
sys.exit(1 if failed or not passed else 0)
PY
[ -x ../shared/limits ] && ../shared/limits
exit $status
