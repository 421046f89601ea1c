#!/usr/bin/env bash
# The test command: installs and starts what the tests need (stubs/up.sh), builds the tests and
# runs them with NUnit's console runner under Mono in Xvfb.
source "$(dirname "$0")/../stubs/up.sh"
dotnet build "$top/tests/ProductManager.Tests" -nologo -v q -o "$top/tests/bin"
runner=$(ls ~/.nuget/packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe)
cd "$top/tests/bin"
xvfb-run -a -s "-screen 0 1920x1080x24" mono "$runner" ProductManager.Tests.exe --noresult "$@" | tee run.log
status=${PIPESTATUS[0]}
sed -n 's/^ *Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' run.log
exit $status
