#!/bin/sh
# Builds DEMO, prepares what is missing in its data folder, and starts it under Mono.
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
dotnet build -c Release -nologo -v q "$HERE/src/DEMO.vbproj"
"$HERE/prepare-data.sh"
cd "$HERE"
MONO_IOMAP=all exec mono "$HERE/src/bin/Release/net48/DEMO.exe"
