#!/bin/bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono and Xvfb with a
# fresh home folder (the program keeps its settings and log under it).
set -euo pipefail
cd "$(dirname "$0")/.."
out="${TESTS_OUT:-$PWD/tests/out}"
dotnet build tests/DCSUpdaterGUIUtility.Tests/DCSUpdaterGUIUtility.Tests.vbproj -o "$out" -nologo -v quiet
# The build servers would otherwise end at some later moment, while a test walks the process list.
dotnet build-server shutdown >/dev/null 2>&1 || true
runner="$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/nunit.consolerunner/3.16.3/tools)/nunit3-console.exe"
home="$(mktemp -d)"
status=0
export TESTS_REPO="$PWD"
HOME="$home" USERPROFILE="$home" MONO_IOMAP=all timeout 3600 xvfb-run -a -s '-screen 0 1600x1000x24' \
    mono "$runner" "$out/DCSUpdaterGUIUtility.Tests.dll" --inprocess --noheader --work="$out" "$@" || status=$?
python3 - "$out/TestResult.xml" <<'PY'
import sys, xml.etree.ElementTree as ET
run = ET.parse(sys.argv[1]).getroot()
print(f"{run.get('passed')} passed, {run.get('failed')} failed, {run.get('skipped')} skipped")
PY
exit $status
