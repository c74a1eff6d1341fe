#!/usr/bin/env bash
# Builds every part, the stubs and the tests, starts the web host, runs the tests under a virtual
# display and prints the totals as "N passed, N failed".
set -u
top=$(cd "$(dirname "$0")" && pwd)
cd "$top"
dotnet build BackEnd.sln -nologo -v q || exit 1
bash webhost.sh start
out=$(mktemp)
(cd tests/bin/Debug/net48 && xvfb-run -a mono xunit.console.exe Tests.dll -noshadow) 2>&1 | tee "$out"
bash webhost.sh stop >/dev/null 2>&1
line=$(grep "Tests  Total" "$out" | tail -1)
num() { echo "$line" | sed -n "s/.*$1: \([0-9]*\).*/\1/p"; }
total=$(num Total)
[ -n "$total" ] || { echo "0 passed, 1 failed"; exit 1; }
failed=$(( $(num Failed) + $(num Errors) ))
echo "$((total - failed - $(num Skipped))) passed, $failed failed"
[ "$failed" -eq 0 ]
