#!/bin/bash
# Starts the program on $DISPLAY against the scratch Windows in scratch/, prepared on the first start.
here=$(cd "$(dirname "$0")" && pwd)
. "$here/stubs/windows.sh" "$here/scratch"
exec mono "$here/src/bin/Debug/net48/UltimateWindowsTweaker3.exe" "$@"
