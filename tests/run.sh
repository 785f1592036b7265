#!/usr/bin/env bash
# Builds everything and runs all tests under Xvfb, with the stand-ins of stubs/ in place.
set -e
cd "$(dirname "$0")/.."
dotnet build -c Release stubs/Programmi/Programmi.vbproj
. stubs/programmi.sh
xvfb-run -a dotnet test -c Release tests/socialmanager.Tests.vbproj
