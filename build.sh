#!/usr/bin/env bash
# Builds every part (GarmeVel.slnx) and runs every test project in tests/ under Mono.
set -euo pipefail
shopt -s nullglob
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build GarmeVel.slnx -nologo -v:q -clp:ErrorsOnly
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
mkdir -p tests/results
# Forms under test need a display: each test assembly gets a private X server (xvfb-run) unless one is set.
xrun=()
if [ -z "${DISPLAY:-}" ]; then xrun=(xvfb-run -a -s "-screen 0 1280x1024x24"); fi
passed=0; failed=0; status=0
for dll in out/tests/*/*.Tests.dll; do
  name=$(basename "$dll" .dll)
  "${xrun[@]}" mono "$runner" "$dll" -noshadow -parallel none -xml "tests/results/$name.xml" || status=1
  p=$(grep -o 'passed="[0-9]*"' "tests/results/$name.xml" | head -1 | tr -dc 0-9)
  f=$(grep -o 'failed="[0-9]*"' "tests/results/$name.xml" | head -1 | tr -dc 0-9)
  passed=$((passed + ${p:-0})); failed=$((failed + ${f:-0}))
done
echo "Tests: $passed passed, $failed failed"
exit $status
