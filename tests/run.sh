#!/bin/bash
# Builds the program and its tests, prepares a fresh scratch Windows for them in tests/scratch and
# runs them with xunit's console runner on $DISPLAY.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/Tests.vbproj" -nologo -v q
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
rm -rf "$here/scratch"
. "$here/../stubs/windows.sh" "$here/scratch"
mono "$runner" "$here/bin/Debug/net48/Tests.dll" -noshadow -noappdomain
