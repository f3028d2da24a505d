#!/bin/bash
# Builds the tests and runs them under Mono and Xvfb; the last line reads "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
dotnet build tests/SIPINTER.Tests/SIPINTER.Tests.vbproj -nologo -v q || exit 1
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
log=$(mktemp)
for run in 1 2; do
    xvfb-run -a timeout -k 10 900 mono "$runner" tests/SIPINTER.Tests/bin/Debug/net48/SIPINTER.Tests.dll -parallel none -noshadow 2>&1 | tee "$log"
    # A run that ends without its summary died in native code (libgdiplus under Mono), or hung
    # there until the timeout killed it: once more.
    grep -q 'Total: [0-9]*, Errors' "$log" && break
    echo "the test runner stopped without a summary; running again"
done
sum=$(grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+' "$log" | tail -1)
total=$(echo "$sum" | sed -E 's/Total: ([0-9]+).*/\1/'); errors=$(echo "$sum" | sed -E 's/.*Errors: ([0-9]+).*/\1/'); failed=$(echo "$sum" | sed -E 's/.*Failed: ([0-9]+)/\1/')
[ -n "$sum" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - errors - failed)) passed, $((errors + failed)) failed"
[ $((errors + failed)) -eq 0 ]
