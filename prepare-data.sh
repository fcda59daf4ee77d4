#!/bin/sh
# Prepares what is missing in DEMO's data folder (default: where the program looks under Mono):
# the database made from src/DEMO_Data.sql, the PDF, PNG and Help folders, blank placeholders for
# the user's guide and the three reports, and the upper-case link the code also reads it through.
set -e
DIR="${1:-/usr/share/DEMO/DEMO}"
HERE="$(cd "$(dirname "$0")" && pwd)"
mkdir -p "$DIR/PDF" "$DIR/PNG" "$DIR/Help"
[ -e "$DIR/DEMO_Data.mdb" ] || sqlite3 "$DIR/DEMO_Data.mdb" < "$HERE/src/DEMO_Data.sql" > /dev/null
for f in Help/DEMO_Help.pdf InterventionProgram.rpt InterventionStrategies.rpt FunctionalBehavior.rpt; do
    [ -e "$DIR/$f" ] || : > "$DIR/$f"
done
UP="$(printf '%s' "$DIR" | tr '[:lower:]' '[:upper:]')"
if [ "$UP" != "$DIR" ] && [ ! -e "$UP" ]; then
    mkdir -p "$(dirname "$UP")"
    ln -s "$DIR" "$UP"
fi
