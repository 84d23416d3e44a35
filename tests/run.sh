#!/usr/bin/env bash
# Builds the program and its tests, prepares the machine (scripts/setup.sh) and runs the tests
# under Mono in Xvfb. Its last line is "N passed, N failed".
set -uo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
cd "$top"
bash scripts/setup.sh || { echo "setup failed"; echo "0 passed, 1 failed"; exit 1; }
dotnet build tests/garsaza.Tests/garsaza.Tests.vbproj -v q -nologo || { echo "build failed"; echo "0 passed, 1 failed"; exit 1; }
out=tests/garsaza.Tests/bin/Debug/net48
if [ -n "${GARSAZA_DB:-}${GARSAZA_PORT:-}" ]; then
  sed -i "s/127.0.0.1,1433;Initial Catalog=garsaza;/127.0.0.1,${GARSAZA_PORT:-1433};Initial Catalog=${GARSAZA_DB:-garsaza};/g" "$out/garsaza.Tests.dll.config"
fi
# The runner runs in the tests' own folder with the tests' configuration as its own, in one
# application domain (unloading a domain after Windows Forms tests can hang under Mono).
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/*.dll ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe "$out/"
cp "$out/garsaza.Tests.dll.config" "$out/xunit.console.exe.config"
mkdir -p tests/results; rm -f tests/results/results.xml
# Mono's file dialog opens in the last folder it used (~/.mono/mwf_config) and stops with a
# message when that folder is gone, e.g. an earlier clone's: each run starts without it.
rm -f ~/.mono/mwf_config
cd "$out"
MONO_IOMAP=all timeout 3000 xvfb-run -a -s "-screen 0 1280x1024x24" mono xunit.console.exe garsaza.Tests.dll -parallel none -noappdomain -xml "$top/tests/results/results.xml" "$@"
cd "$top"
total=$(grep -o 'total="[0-9]*"' tests/results/results.xml | head -1 | grep -o '[0-9]*')
failed=$(grep -o 'failed="[0-9]*"' tests/results/results.xml | head -1 | grep -o '[0-9]*')
errors=$(grep -o 'errors="[0-9]*"' tests/results/results.xml | head -1 | grep -o '[0-9]*')
skipped=$(grep -o 'skipped="[0-9]*"' tests/results/results.xml | head -1 | grep -o '[0-9]*')
failed=$(( ${failed:-0} + ${errors:-0} ))
if [ -z "${total:-}" ]; then echo "0 passed, 1 failed"; exit 1; fi
echo "$(( total - failed - ${skipped:-0} )) passed, $failed failed"
# The verdict comes from the runner's report: Mono may still crash in a finalizer at exit.
[ "$failed" -eq 0 ] && [ "$total" -gt 0 ]
