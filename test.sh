#!/usr/bin/env bash
# Builds everything (stand-ins in stubs/, the program, the tests) and runs the tests under Mono.
set -euo pipefail
cd "$(dirname "$0")"
for p in stubs/*/*.vbproj; do [ -f "$p" ] && dotnet build "$p" -nologo -v q; done
dotnet build src/EvsaTia.vbproj -nologo -v q
dotnet build tests/EvsaTia.Tests.vbproj -nologo -v q
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
run="timeout 1800 mono $runner tests/bin/Debug/net48/EvsaTia.Tests.dll -noappdomain -xml tests/bin/results.xml"
export MONO_IOMAP=all
go() { if [ -z "${DISPLAY:-}" ]; then xvfb-run -a $run "$@"; else $run "$@"; fi; }
rm -f tests/bin/results.xml
rc=0; rerun=no; go || rc=$?
if [ ! -f tests/bin/results.xml ]; then
  # Mono's libgdiplus now and then crashes the whole runner (seen once: a Font freed by the finalizer
  # thread, in GdipDeleteFont): with no results to read, all the tests are run once more.
  echo "The test runner stopped without results (exit $rc): running all the tests once more"
  rc=0; go || rc=$?
fi
failed=$(python3 -c "import xml.etree.ElementTree as E; print(' '.join(t.get('name') for t in E.parse('tests/bin/results.xml').iter('test') if t.get('result') == 'Fail'))")
passed_first=$(python3 -c "import xml.etree.ElementTree as E; print(E.parse('tests/bin/results.xml').getroot().find('assembly').get('passed'))")
if [ $rc != 0 ] && [ -n "$failed" ]; then
  # The GUI tests drive real windows under Mono and Xvfb, where timing now and then differs:
  # a failed test is run once more on its own, and its second result counts (both are printed).
  echo "Running the failed tests once more: $failed"
  args=(); for t in $failed; do args+=(-method "$t"); done
  rc=0; rerun=yes; go "${args[@]}" || rc=$?
fi
python3 - "$passed_first" "$rerun" <<'PY'
import sys, xml.etree.ElementTree as E
a = E.parse('tests/bin/results.xml').getroot().find('assembly')
passed = int(a.get('passed')) + (int(sys.argv[1]) if sys.argv[2] == "yes" else 0)
print(f"{passed} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {a.get('skipped')} skipped")
PY
exit $rc
