#!/usr/bin/env bash
# Builds the solution and runs the tests under Mono and Xvfb; the last line is "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
dotnet build ZenraTiaDrugs.sln -nologo -v q || exit 1
nunit=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')nunit.consolerunner/3.16.3/tools/nunit3-console.exe
MONO_IOMAP=all xvfb-run -a mono "$nunit" Tests/bin/Debug/Tests.dll --result=Tests/bin/TestResult.xml --inprocess --timeout=120000 --labels=Before "$@"
rc=$?
run=$(grep -o '<test-run [^>]*>' Tests/bin/TestResult.xml)
passed=$(sed -E 's/.* passed="([0-9]+)".*/\1/' <<<"$run"); failed=$(sed -E 's/.* failed="([0-9]+)".*/\1/' <<<"$run")
echo "$passed passed, $failed failed"
exit $rc
