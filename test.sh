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
status=0
# The program was made for US and Brazilian Windows: numbers and money are written and read in en-US here.
export LANG=en_US.UTF-8
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/bin/VALVOFEN.Tests.dll -parallel none -noshadow -verbose -xml tests/bin/results.xml || status=$?
python3 - <<'PY'
import xml.etree.ElementTree as ET
a = ET.parse("tests/bin/results.xml").getroot().find("assembly")
print(f"{int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {int(a.get('skipped'))} skipped")
PY
[ -x ../shared/limits ] && ../shared/limits
exit $status
