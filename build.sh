#!/usr/bin/env bash
# Builds every part (GarmeVel.slnx) and runs every test project in tests/ under Mono.
set -euo pipefail
shopt -s nullglob
cd "$(dirname "$0")"
export MONO_IOMAP=all
# The projects share one output folder; on a clean checkout two of them may copy the same library into it at
# once and a third miss it (MSB3030). A failed build is therefore run once more; a real error fails again.
dotnet build GarmeVel.slnx -nologo -v:q -clp:ErrorsOnly || dotnet build GarmeVel.slnx -nologo -v:q -clp:ErrorsOnly
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
mkdir -p tests/results
# Forms under test need a display: each test assembly gets a private X server (xvfb-run) unless one is set.
xrun=()
if [ -z "${DISPLAY:-}" ]; then xrun=(xvfb-run -a -s "-screen 0 1280x1024x24"); fi
passed=0; failed=0; status=0
for dll in out/tests/*/*.Tests.dll; do
  name=$(basename "$dll" .dll)
  rc=0; "${xrun[@]}" mono "$runner" "$dll" -noshadow -parallel none -xml "tests/results/$name.xml" || rc=$?
  # Mono's WinForms (libgdiplus) now and then aborts the runner itself: run that assembly once more.
  if [ $rc -gt 1 ]; then
    echo "$name: the test runner crashed (exit $rc); running it once more"
    rc=0; "${xrun[@]}" mono "$runner" "$dll" -noshadow -parallel none -xml "tests/results/$name.xml" || rc=$?
  fi
  [ $rc -eq 0 ] || status=1
  p=$(grep -o 'passed="[0-9]*"' "tests/results/$name.xml" 2>/dev/null | head -1 | tr -dc 0-9 || true)
  f=$(grep -o 'failed="[0-9]*"' "tests/results/$name.xml" 2>/dev/null | head -1 | tr -dc 0-9 || true)
  passed=$((passed + ${p:-0})); failed=$((failed + ${f:-0}))
done
echo "Tests: $passed passed, $failed failed"
exit $status
