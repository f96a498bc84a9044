#!/bin/bash
# Builds MRef and its tests, and runs the tests under Mono with a virtual display.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build tests/MRef.Tests.vbproj -c Release -v q -nologo
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
HOME="$(mktemp -d)" MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x900x24" mono "$runner" tests/bin/Release/net48/MRef.Tests.dll -noappdomain -parallel none | tee tests/bin/result.txt
# The runner's summary as the plain closing line: "N passed, N failed".
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' tests/bin/result.txt |
  awk '{ print "tests: " $1 - $2 - $3 - $4 " passed, " $2 + $3 " failed, " $4 " skipped" }'
