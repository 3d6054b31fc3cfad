#!/bin/bash
# Builds everything and runs every test: a throwaway PostgreSQL on 127.0.0.1 (tools/db.sh) and Xvfb.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/SytaVan.Tests.vbproj -v q -nologo
dotnet build example/Example.vbproj -v q -nologo
tools/db.sh stop
export SYTAVAN_DB=$(tools/db.sh)
export MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
  export DISPLAY=:$((100 + $$ % 800))
  Xvfb $DISPLAY -screen 0 1280x1024x24 >/dev/null 2>&1 & XVFB=$!
  sleep 1
  # A window manager gives the form the active window, where the keys that the form sends go.
  matchbox-window-manager -use_titlebar no >/dev/null 2>&1 & WM=$!
  trap 'kill $WM $XVFB' EXIT
  sleep 1
fi
RUNNER=$(find "$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3" -name xunit.console.exe -path '*net48*' | head -1)
OUT=$(mktemp)
set +e
# One application domain: Mono's unloading of a second one can crash the runtime. A hung run is ended.
timeout 1200 mono "$RUNNER" tests/bin/Debug/net48/SytaVan.Tests.dll -noshadow -noappdomain -parallel none "$@" | tee "$OUT"
rc=${PIPESTATUS[0]}
# The plain closing line: N passed, N failed.
grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$OUT" | tail -1 |
  awk -F'[:,] *' '{ printf "%d passed, %d failed, %d skipped\n", $2-$4-$6-$8, $4+$6, $8 }'
exit $rc
