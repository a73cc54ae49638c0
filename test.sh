#!/usr/bin/env bash
# Builds Tecno Inventory and its tests, runs them on a display of its own Xvfb with Mono and xunit's console runner,
# and ends with a line "N passed, N failed".
cd "$(dirname "$0")"
dotnet build tests/draletix.tests.vbproj -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
out=tests/bin/Debug/net48
# Xvfb picks a free display and writes its number once it takes connections.
Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp 3>"$out/display" 2>"$out/xvfb.log" &
trap "kill $! 2>/dev/null" EXIT
for _ in $(seq 100); do [ -s "$out/display" ] && break; sleep 0.1; done
DISPLAY=":$(head -1 "$out/display")" MONO_IOMAP=all mono "$out/xunit.console.exe" "$out/draletix.tests.dll" -parallel none "$@" | tee "$out/results.txt"
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$out/results.txt" | tail -1)
read -r total errors failed skipped <<< "$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
[ -n "$total" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
[ $((errors + failed)) -eq 0 ] && [ "$total" -gt 0 ]
