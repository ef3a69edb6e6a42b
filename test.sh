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
if [ -z "${DISPLAY:-}" ]; then xvfb-run -a $run; else $run; fi; rc=$?
python3 - <<'PY'
import xml.etree.ElementTree as E
a = E.parse('tests/bin/results.xml').getroot().find('assembly')
print(f"{int(a.get('passed'))} passed, {int(a.get('failed')) + int(a.get('errors', 0))} failed, {a.get('skipped')} skipped")
PY
exit $rc
