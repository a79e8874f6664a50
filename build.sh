#!/usr/bin/env bash
# Builds every part (GarmeVel.slnx) and runs every test project in tests/ under Mono.
set -euo pipefail
shopt -s nullglob
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build GarmeVel.slnx -nologo -v:q -clp:ErrorsOnly
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
mkdir -p tests/results
# Forms under test need a display: use the one there is, else a private Xvfb.
if [ -z "${DISPLAY:-}" ]; then
  displayfile=$(mktemp)
  Xvfb -displayfd 9 -screen 0 1280x1024x24 9>"$displayfile" >/dev/null 2>&1 & xvfb=$!
  trap 'kill $xvfb 2>/dev/null || true; rm -f "$displayfile"' EXIT
  for _ in $(seq 100); do [ -s "$displayfile" ] && break; sleep 0.1; done
  export DISPLAY=:$(head -1 "$displayfile")
fi
passed=0; failed=0; status=0
for dll in out/tests/*/*.Tests.dll; do
  name=$(basename "$dll" .dll)
  mono "$runner" "$dll" -noshadow -parallel none -xml "tests/results/$name.xml" || status=1
  p=$(grep -o 'passed="[0-9]*"' "tests/results/$name.xml" | head -1 | tr -dc 0-9)
  f=$(grep -o 'failed="[0-9]*"' "tests/results/$name.xml" | head -1 | tr -dc 0-9)
  passed=$((passed + ${p:-0})); failed=$((failed + ${f:-0}))
done
echo "Tests: $passed passed, $failed failed"
exit $status
