#!/bin/sh
# Builds every project, then runs the tests under Xvfb and ends with "N passed, N failed".
# The tests get a registry, a HOME and the stand-ins of stubs/ of their own.
set -e
cd "$(dirname "$0")/.."
dotnet build Programs.slnx
install -m 755 stubs/Rundll32.exe /Rundll32.exe
out=tests/bin/Debug/net48
state=$(mktemp -d)
status=0
PATH=$PWD/stubs:$PATH HOME=$state MONO_REGISTRY_PATH=$state/registry MONO_IOMAP=all \
    xvfb-run -a mono $out/xunit.console.exe $out/Tests.dll -noappdomain -parallel none > $state/results.txt 2>&1 || status=$?
cat $state/results.txt
set -- $(sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/\1 \2 \3/p' $state/results.txt) 0 0 0
echo "$(($1 - $3)) passed, $(($2 + $3)) failed"
exit $status
