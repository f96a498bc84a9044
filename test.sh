#!/bin/bash
# Builds MRef and its tests, and runs the tests under Mono with a virtual display.
set -e
cd "$(dirname "$0")"
dotnet build tests/MRef.Tests.vbproj -c Release -v q -nologo
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# Mono may crash finalizing forms once the runner is done, so the result is read from its summary.
HOME="$(mktemp -d)" MONO_IOMAP=all timeout 600 xvfb-run -a -s "-screen 0 1280x900x24" mono "$runner" tests/bin/Release/net48/MRef.Tests.dll -noappdomain -parallel none > tests/bin/result.txt 2>&1 || true
grep -v '^ *at ' tests/bin/result.txt
# The runner's summary as the plain closing line: "N passed, N failed".
summary=$(sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' tests/bin/result.txt)
[ -n "$summary" ] || { echo "the test run ended before its summary"; exit 1; }
set -- $summary
echo "tests: $(($1 - $2 - $3 - $4)) passed, $(($2 + $3)) failed, $4 skipped"
[ "$1" -gt 0 ] && [ $(($2 + $3)) -eq 0 ]
