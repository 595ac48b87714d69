#!/usr/bin/env bash
# Builds everything in All.slnx and runs every test project under tests/ with xunit's console runner on Mono.
# Ends non-zero when a build or a test fails; the last line reads "N passed, N failed".
set -e
shopt -s nullglob
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build All.slnx -nologo -v q -clp:ErrorsOnly
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
mkdir -p tests/results
passed=0; failed=0
for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
  name=$(basename "$dll" .dll)
  rm -f "tests/results/$name.xml"
  # Mono now and then hangs while unloading a test domain after its tests finished; such a run is cut off and run once more.
  for try in 1 2; do
    xvfb-run -a timeout -k 30 900 mono "$runner" "$dll" -noshadow -xml "tests/results/$name.xml" || true
    [ -f "tests/results/$name.xml" ] && break
  done
  if [ -f "tests/results/$name.xml" ]; then
    p=$(grep -o 'passed="[0-9]*"' "tests/results/$name.xml" | head -1 | tr -dc 0-9)
    f=$(grep -o 'failed="[0-9]*"' "tests/results/$name.xml" | head -1 | tr -dc 0-9)
    e=$(grep -o 'errors="[0-9]*"' "tests/results/$name.xml" | head -1 | tr -dc 0-9)
    passed=$((passed + p)); failed=$((failed + f + e))
  else
    failed=$((failed + 1))
  fi
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
