#!/bin/sh
# Builds DEMO, prepares what is missing in its data folder, and starts it under Mono, from the
# folder run/, where the program's own search of "c:\program files\adobe\" finds the Acrobat
# Reader stand-in (stubs/AcroRd32).
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
dotnet build -c Release -nologo -v q "$HERE/src/DEMO.vbproj"
dotnet build -c Release -nologo -v q "$HERE/stubs/AcroRd32/AcroRd32.vbproj"
"$HERE/prepare-data.sh"
READER="$HERE/run/c:/program files/adobe/Reader"
mkdir -p "$READER"
cp "$HERE/stubs/AcroRd32/bin/Release/net48/AcroRd32.exe" "$READER/"
cd "$HERE/run"
MONO_IOMAP=all exec mono "$HERE/src/bin/Release/net48/DEMO.exe"
