#!/usr/bin/env bash
# Builds Social Manager and starts it under Mono, with the stand-ins of stubs/ in place.
set -e
cd "$(dirname "$0")"
dotnet build -c Release src/socialmanager.vbproj
dotnet build -c Release stubs/Programmi/Programmi.vbproj
. stubs/programmi.sh
exec mono src/bin/Release/net48/socialmanager.exe
