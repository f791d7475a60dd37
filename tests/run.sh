#!/usr/bin/env bash
# Builds both programs, the stand-ins and the test programs, then runs every test program under Mono.
# Each test program prints "N passed, N failed" as its last line; this script adds them up.
set -u
cd "$(dirname "$0")/.."
export MONO_IOMAP=all
export PATH="$PWD/stubs:$PATH"
if [ -z "${DISPLAY:-}" ]; then
  # Xvfb picks a free display number and writes it to fd 3 once it accepts connections.
  display_file=$(mktemp)
  Xvfb -displayfd 3 -screen 0 1280x1024x24 3>"$display_file" >/dev/null 2>&1 &
  xvfb_pid=$!
  trap 'kill $xvfb_pid 2>/dev/null; rm -f "$display_file"' EXIT
  for _ in $(seq 100); do [ -s "$display_file" ] && break; sleep 0.1; done
  export DISPLAY=":$(head -1 "$display_file")"
fi
projects="src/App.vbproj"
[ -f src/ExpoExcel/ExpoExcel.csproj ] && projects="$projects src/ExpoExcel/ExpoExcel.csproj"
tests=""
for t in tests/*/*.vbproj tests/*/*.csproj; do [ -f "$t" ] && tests="$tests $t"; done
for p in $projects $tests; do
  dotnet build "$p" -c Debug -nologo -v q || { echo "build failed: $p"; echo "0 passed, 1 failed"; exit 1; }
done
passed=0; failed=0
for t in $tests; do
  dir=$(dirname "$t"); name=$(basename "$t"); name=${name%.*}
  out=$(mono "$dir/bin/Debug/net48/$name.exe" 2>&1); rc=$?
  echo "$out"
  line=$(echo "$out" | grep -E '^[0-9]+ passed, [0-9]+ failed$' | tail -1)
  if [ -z "$line" ]; then failed=$((failed + 1)); echo "$name: no summary (exit $rc)"; continue; fi
  passed=$((passed + ${line%% passed*})); f=${line#*, }; failed=$((failed + ${f%% failed}))
  [ $rc -ne 0 ] && [ "${f%% failed}" = 0 ] && failed=$((failed + 1))
done
echo "$passed passed, $failed failed"
[ $failed -eq 0 ] && [ $passed -gt 0 ]
