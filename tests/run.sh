#!/bin/sh
# Builds every project, then runs the tests under Xvfb and ends with "N passed, N failed".
set -e
cd "$(dirname "$0")/.."
dotnet build Programs.slnx
install -m 755 stubs/Rundll32.exe /Rundll32.exe
out=tests/bin/Debug/net48
state=$(mktemp -d)
set +e
PATH=$PWD/stubs:$PATH HOME=$state MONO_REGISTRY_PATH=$state/registry MONO_IOMAP=all xvfb-run -a mono $out/xunit.console.exe $out/Tests.dll -noappdomain -parallel none | tee $state/results.txt
status=$?
set -e
total=$(sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\).*/\1 \2 \3/p' $state/results.txt | tail -n 1)
set -- $total 0 0 0
echo "$(($1 - $3)) passed, $(($2 + $3)) failed"
exit $status
