#!/usr/bin/env bash
# Builds the program, the stand-in CRM server and the tests, starts the stand-in on
# localhost:5555, runs the tests under Xvfb and stops the stand-in.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/App.vbproj -nologo -v q
dotnet build stubs/CrmStandIn.vbproj -nologo -v q
dotnet build tests/Tests.vbproj -nologo -v q
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
mono stubs/bin/Debug/net48/CrmStandIn.exe 5555 > stubs/bin/standin.log 2>&1 &
standin=$!
trap 'kill $standin 2>/dev/null || true' EXIT
sleep 2
set +e
(cd tests/bin/Debug/net48 && xvfb-run -a mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" Tests.dll --inprocess --noresult) > tests/bin/nunit.log 2>&1
status=$?
set -e
cat tests/bin/nunit.log
summary=$(grep -m1 "Test Count:" tests/bin/nunit.log || true)
passed=$(sed -n 's/.*Passed: \([0-9]*\).*/\1/p' <<< "$summary")
failed=$(sed -n 's/.*Failed: \([0-9]*\).*/\1/p' <<< "$summary")
echo "${passed:-0} passed, ${failed:-0} failed"
[ "$status" -eq 0 ] && [ -n "$summary" ]
