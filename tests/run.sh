#!/usr/bin/env bash
# Builds the program and its tests, runs the tests under Mono (in Xvfb where there is no display)
# and ends with the line "N passed, N failed".
set -eu
cd "$(dirname "$0")/.."
dotnet build tests/AmazonECSSamples.Tests -nologo -v quiet
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
results=tests/AmazonECSSamples.Tests/bin/results.xml
display=()
[ -n "${DISPLAY:-}" ] || display=(xvfb-run -a)
status=0
"${display[@]}" mono "$runner" tests/AmazonECSSamples.Tests/bin/Debug/net48/AmazonECSSamples.Tests.dll -parallel none -xml "$results" || status=$?
count() { grep -o "<assembly [^>]*" "$results" | grep -o " $1=\"[0-9]*\"" | grep -o "[0-9]*"; }
echo "$(count passed) passed, $(( $(count failed) + $(count errors) )) failed"
exit $status
