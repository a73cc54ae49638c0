#!/usr/bin/env bash
# Builds Tecno Inventory and its tests, runs them under Xvfb with Mono and xunit's console runner,
# and ends with a line "N passed, N failed".
cd "$(dirname "$0")"
dotnet build tests/draletix.tests.vbproj -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
out=tests/bin/Debug/net48
MONO_IOMAP=all xvfb-run -a mono "$out/xunit.console.exe" "$out/draletix.tests.dll" -parallel none "$@" | tee "$out/results.txt"
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$out/results.txt" | tail -1)
read -r total errors failed skipped <<< "$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
[ -n "$total" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
[ $((errors + failed)) -eq 0 ] && [ "$total" -gt 0 ]
