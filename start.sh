#!/bin/sh
# Starts VelriRel under Mono: creates the database from src/schema.sql when it is missing, and
# runs under Xvfb when there is no display.
here=$(cd "$(dirname "$0")" && pwd)
db="${XDG_CONFIG_HOME:-$HOME/.config}/ResultCombiner"
mkdir -p "$db"
[ -f "$db/ResultCombinerDB.sdf" ] || sqlite3 "$db/ResultCombinerDB.sdf" < "$here/src/schema.sql"
export LANG="${LANG_OVERRIDE:-en_GB.UTF-8}" MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then
  exec xvfb-run -a mono "$here/src/bin/Debug/net48/VelriRel.exe" "$@"
fi
exec mono "$here/src/bin/Debug/net48/VelriRel.exe" "$@"
