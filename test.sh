#!/bin/bash
# Installs what the build and the tests need (through run.sh), builds, and runs the tests under
# Mono and Xvfb.
set -e
cd "$(dirname "$0")"
./run.sh --prepare
dotnet build tests/Tests.vbproj -nologo -v q
# The runner runs from beside the tests, where the program's Sounds lie beside the running exe.
cp -r "$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net48/." tests/bin/Debug/net48/
runner=tests/bin/Debug/net48/xunit.console.exe
export MONO_IOMAP=all
set +e
timeout 1800 xvfb-run -a mono "$runner" tests/bin/Debug/net48/Tests.dll -noshadow -parallel none | tee /tmp/xunit.$$.log
rc=${PIPESTATUS[0]}
line=$(grep 'Total: ' /tmp/xunit.$$.log | tail -1)
n() { echo "$line" | sed -n "s/.*$1: \([0-9]*\).*/\1/p"; }
echo "tests: $(( $(n Total) - $(n Failed) - $(n Errors) )) passed, $(( $(n Failed) + $(n Errors) )) failed"
exit $rc
