#!/usr/bin/env bash
# Builds the program, the two stand-ins and the tests, then runs the tests under Xvfb and prints
# "N passed, N failed".
set -e
cd "$(dirname "$0")"
dotnet build Tests.vbproj -nologo -v q -clp:ErrorsOnly
export MONO_IOMAP=all DISPLAY=:97
Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
xvfb=$!
trap 'kill $xvfb' EXIT
sleep 1
set +e
log=$(mktemp)
packages=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")
mono "$packages"xunit.runner.console/2.9.3/tools/net48/xunit.console.exe bin/Debug/net48/Tests.dll -noappdomain "$@" | tee "$log"
rc=${PIPESTATUS[0]}
sed -nE 's/.*Total: ([0-9]+), Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/echo "$((\1-\2-\3-\4)) passed, $((\2+\3)) failed, \4 skipped"/p' "$log" | tail -1 | bash
exit $rc
