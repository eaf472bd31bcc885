#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under a virtual display, in the Italian
# locale the program was made for (Windows-1252 text, "," as decimal separator).
set -u
cd "$(dirname "$0")/.."
dotnet build tests/GalreTor.Tests.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
dotnet build stubs/pocket/Pocket.vbproj -nologo -v q -clp:ErrorsOnly || exit 1
gcc -shared -fPIC -O2 -o stubs/modemlines/libmodemlines.so stubs/modemlines/modemlines.c -ldl || exit 1
export LD_PRELOAD="$(pwd)/stubs/modemlines/libmodemlines.so"
export LANG=it_IT.ISO-8859-1 LC_ALL=it_IT.ISO-8859-1 MONO_IOMAP=all
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
n=90; while [ -e /tmp/.X$n-lock ]; do n=$((n + 1)); done
Xvfb :$n -screen 0 1600x1000x24 -nolisten tcp >/dev/null 2>&1 &
xvfb=$!
export DISPLAY=:$n
sleep 2
mono "$runner" tests/bin/Debug/net48/GalreTor.Tests.dll | tee /tmp/galretor-tests.log
rc=${PIPESTATUS[0]}
kill $xvfb
total=$(grep -o 'Total: [0-9]*' /tmp/galretor-tests.log | grep -o '[0-9]*' | head -1)
failed=$(grep -o 'Failed: [0-9]*' /tmp/galretor-tests.log | grep -o '[0-9]*' | head -1)
errors=$(grep -o 'Errors: [0-9]*' /tmp/galretor-tests.log | grep -o '[0-9]*' | head -1)
echo "$(( ${total:-0} - ${failed:-0} )) passed, $(( ${failed:-0} + ${errors:-0} )) failed"
exit $rc
