#!/usr/bin/env bash
# Builds every project of the solution and runs all tests (xunit's console runner on Mono, under Xvfb).
set -e -o pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
# The code builds its temporary files from %TEMP% and saves prints on the Desktop.
export TEMP="${TEMP:-/tmp}"
mkdir -p "$HOME/Desktop"
dotnet build CU2024.sln -c Debug -nologo -v q -clp:ErrorsOnly
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
dll=tests/CU2024.Tests/bin/Debug/CU2024.Tests.dll
mkdir -p out
set +e
xvfb-run -a -s "-screen 0 1600x1200x24" mono "$runner" "$dll" -noappdomain -parallel none -xml out/tests.xml | tee out/tests.log
rc=$?
set -e
total=$(grep -o 'total="[0-9]*"' out/tests.xml | head -1 | grep -o '[0-9]*')
failed=$(grep -o 'failed="[0-9]*"' out/tests.xml | head -1 | grep -o '[0-9]*')
errors=$(grep -o 'errors="[0-9]*"' out/tests.xml | head -1 | grep -o '[0-9]*')
skipped=$(grep -o 'skipped="[0-9]*"' out/tests.xml | head -1 | grep -o '[0-9]*')
failed=$((failed + errors))
echo "$((total - failed - skipped)) passed, $failed failed, $skipped skipped"
[ "$rc" = 0 ] && [ "$failed" = 0 ] && [ "$total" -gt 0 ]
