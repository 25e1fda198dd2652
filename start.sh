#!/bin/sh
# Starts VelriRel under Mono: creates the database from src/schema.sql when it is missing, and
# runs under Xvfb when there is no display.
here=$(cd "$(dirname "$0")" && pwd)
db="${XDG_CONFIG_HOME:-$HOME/.config}/ResultCombiner"
mkdir -p "$db"
[ -f "$db/ResultCombinerDB.sdf" ] || sqlite3 "$db/ResultCombinerDB.sdf" < "$here/src/schema.sql"
# Mono lists TauRIS Club's race folder "c:\Program Files\TauRIS Club\race\" by that literal name
# and opens its files under "c:/Program Files/TauRIS Club/race" in the working directory: link the two.
if [ -d "c:/Program Files/TauRIS Club/race" ] && [ ! -e 'c:\Program Files\TauRIS Club\race\' ]; then
  ln -s "$(pwd)/c:/Program Files/TauRIS Club/race" 'c:\Program Files\TauRIS Club\race\'
fi
export LANG="${LANG_OVERRIDE:-en_GB.UTF-8}" MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a mono "$here/src/bin/Debug/net48/VelriRel.exe" "$@"
fi
exec mono "$here/src/bin/Debug/net48/VelriRel.exe" "$@"
