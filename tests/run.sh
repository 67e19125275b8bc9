#!/usr/bin/env bash
# Builds and runs the tests under a virtual display, and ends with "N passed, N failed".
cd "$(dirname "$0")/.." || exit 2
out=$(mktemp)
MONO_IOMAP=all xvfb-run -a dotnet test tests/Tests.vbproj 2>&1 | tee "$out"
rc=${PIPESTATUS[0]}
line=$(grep -E "Failed: +[0-9]+, Passed: +[0-9]+" "$out" | tail -1)
failed=$(sed -E 's/.*Failed: +([0-9]+).*/\1/' <<< "$line")
passed=$(sed -E 's/.*Passed: +([0-9]+).*/\1/' <<< "$line")
rm -f "$out"
echo "tests: ${passed:-0} passed, ${failed:-0} failed"
[ -n "$line" ] || rc=1
exit "$rc"
