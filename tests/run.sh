#!/usr/bin/env bash
# Builds everything and runs all tests under Xvfb, with the stand-ins of stubs/ in place.
# Xvfb is started here, not by xvfb-run, which runs the tests without a display when Xvfb fails.
set -e
cd "$(dirname "$0")/.."
dotnet build -c Release stubs/Programmi/Programmi.vbproj
. stubs/programmi.sh
schermo=$(mktemp -d)
Xvfb -displayfd 3 -screen 0 1400x900x24 -nolisten tcp 3>"$schermo/numero" 2>"$schermo/registro" &
xvfb=$!
trap 'kill $xvfb 2>/dev/null; rm -rf "$schermo"' EXIT
for i in $(seq 100); do
    [ -s "$schermo/numero" ] || ! kill -0 $xvfb 2>/dev/null && break
    sleep 0.1
done
if [ ! -s "$schermo/numero" ]; then
    cat "$schermo/registro" >&2
    echo "Xvfb did not start" >&2
    exit 1
fi
export DISPLAY=:$(cat "$schermo/numero")
unset XAUTHORITY
dotnet test -c Release tests/socialmanager.Tests.vbproj
