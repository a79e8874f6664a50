#!/usr/bin/env bash
# Starts the program as a user would: the web-service stand-in (stubs/WSIEL) on 127.0.0.1:8011, then the
# program under Mono (under a private Xvfb when there is no display). Run ./build.sh first.
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
# The program's folder on PATH: there Shell finds calc.exe (stubs/Calc), as Windows looks in the program's folder.
export PATH="$PWD/out:$PATH"
if [ -f out/WSIELStandIn.exe ]; then
  mono out/WSIELStandIn.exe >/tmp/wsiel-standin.log 2>&1 & ws=$!
  trap 'kill $ws 2>/dev/null || true' EXIT
  sleep 1
fi
if [ -z "${DISPLAY:-}" ]; then
  Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 & xvfb=$!
  trap 'kill ${ws:-} $xvfb 2>/dev/null || true' EXIT
  export DISPLAY=:99
  echo "No display: running under Xvfb on :99 (screenshot: DISPLAY=:99 import -window root shot.png)"
fi
mono out/GarmeVel.exe "$@"
