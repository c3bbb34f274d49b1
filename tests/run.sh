#!/bin/bash
# Builds the program, its stand-ins and the tests, then runs the tests under Mono and Xvfb with a
# fresh home folder (the program keeps its settings and log under it). Each fixture runs in its own
# Mono process: the program's scan threads write to controls, and under Mono that wears down
# libgdiplus's heap over a long run. A fixture whose process dies before it finishes, or whose UI thread
# does not start, is run once more.
# Extra arguments go to the NUnit console runner (for example --where "class =~ SlotsTests").
set -uo pipefail
cd "$(dirname "$0")/.."
out="${TESTS_OUT:-$PWD/tests/out}"
dotnet build tests/DCSUpdaterGUIUtility.Tests/DCSUpdaterGUIUtility.Tests.vbproj -o "$out" -nologo -v quiet || exit 1
# The build servers would otherwise end at some later moment, while a test walks the process list.
dotnet build-server shutdown >/dev/null 2>&1 || true
runner="$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/nunit.consolerunner/3.16.3/tools)/nunit3-console.exe"
export TESTS_REPO="$PWD"
home="$(mktemp -d)"
if [ $# -gt 0 ]; then
    fixtures=(all)
else
    fixtures=($(grep -l '<TestFixture>' tests/DCSUpdaterGUIUtility.Tests/*.vb | xargs -n1 basename | sed 's/\.vb$//'))
fi
rm -f "$out"/result-*.xml
for fixture in "${fixtures[@]}"; do
    if [ "$fixture" = all ]; then filter=("$@"); else filter=(--where "class =~ $fixture"); fi
    for attempt in 1 2; do
        HOME="$home" USERPROFILE="$home" MONO_IOMAP=all timeout 1800 xvfb-run -a -s '-screen 0 1600x1000x24' \
            mono "$runner" "$out/DCSUpdaterGUIUtility.Tests.dll" --inprocess --noheader --work="$out" \
            --result="result-$fixture.xml" "${filter[@]}"
        # NUnit writes a bare result file at the start; only a finished run gives it totals. Now and
        # then the harness's UI thread hangs while it creates its first control, before any of the program
        # runs; that fixture is run once more too.
        grep -qs '<test-run [^>]*total=' "$out/result-$fixture.xml" &&
            ! grep -qs 'The UI thread did not start' "$out/result-$fixture.xml" && break
        echo "The test process for $fixture ended without a result, or its UI thread did not start."
    done
done
python3 - "$out" "${fixtures[@]}" <<'PY'
import sys, os, xml.etree.ElementTree as ET
out, fixtures = sys.argv[1], sys.argv[2:]
passed = failed = skipped = 0
for fixture in fixtures:
    path = os.path.join(out, f"result-{fixture}.xml")
    if not os.path.exists(path) or os.path.getsize(path) == 0:
        print(f"{fixture}: no result")
        failed += 1
        continue
    cases = [case.get("result") for case in ET.parse(path).getroot().iter("test-case")]
    if not cases:
        print(f"{fixture}: no finished result")
        failed += 1
    passed += cases.count("Passed"); failed += cases.count("Failed"); skipped += cases.count("Skipped")
print(f"{passed} passed, {failed} failed, {skipped} skipped")
sys.exit(1 if failed else 0)
PY
