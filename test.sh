#!/bin/bash
# Builds eDiary4U and its tests and runs the tests under Xvfb, installing Mono and Xvfb first where they are missing.
# Its last line is "N passed, N failed".
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb || exit 1
fi
dotnet build tests/eDiary4U.Tests.vbproj || { echo "0 passed, 1 failed"; exit 1; }
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
rm -f tests/bin/results.xml
timeout 1800 xvfb-run -a mono "$runner" tests/bin/Debug/net48/eDiary4U.Tests.dll -parallel none -xml tests/bin/results.xml
status=$?
count() { grep -o "<assembly [^>]*" tests/bin/results.xml 2>/dev/null | grep -o " $1=\"[0-9]*\"" | grep -o "[0-9]*"; }
passed=$(count passed); failed=$(count failed); errors=$(count errors)
passed=${passed:-0}; failed=$(( ${failed:-0} + ${errors:-0} ))
[ "$status" != 0 ] && [ "$failed" = 0 ] && failed=1
echo "$passed passed, $failed failed"
[ "$status" = 0 ] && [ "$failed" = 0 ]
