#!/usr/bin/env bash
# Builds Tecno Inventory and its tests, runs them on a display of its own Xvfb with Mono and xunit's console runner,
# and ends with a line "N passed, N failed".
cd "$(dirname "$0")"
dotnet build tests/draletix.tests.vbproj -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
out=tests/bin/Debug/net48
# Xvfb on a display number picked at random, as other X servers may run beside CI; a new one is tried
# until a client has opened the display.
trap 'kill $xvfb 2>/dev/null' EXIT
for _ in 1 2 3 4 5; do
  n=$((RANDOM % 900 + 100))
  Xvfb ":$n" -screen 0 1280x1024x24 -nolisten tcp 2>"$out/xvfb.log" &
  xvfb=$!
  for _ in $(seq 100); do DISPLAY=":$n" xdotool getdisplaygeometry >/dev/null 2>&1 && break 2; sleep 0.1; done
  kill $xvfb 2>/dev/null; cat "$out/xvfb.log" >&2
done
DISPLAY=":$n" MONO_IOMAP=all mono "$out/xunit.console.exe" "$out/draletix.tests.dll" -parallel none "$@" | tee "$out/results.txt"
summary=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$out/results.txt" | tail -1)
read -r total errors failed skipped <<< "$(echo "$summary" | tr -dc '0-9 ' | tr -s ' ')"
[ -n "$total" ] || { echo "0 passed, 1 failed"; exit 1; }
echo "$((total - errors - failed - skipped)) passed, $((errors + failed)) failed, $skipped skipped"
[ $((errors + failed)) -eq 0 ] && [ "$total" -gt 0 ]
