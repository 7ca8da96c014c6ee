#!/bin/sh
# Builds the program and its tests and runs the tests under Mono, with the printer stand-in
# and, when none is there, an X display.
set -e
cd "$(dirname "$0")"
sh ../stubs/printer.sh
dotnet build Tests.vbproj
cd bin/Debug/net48
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
if [ -n "$DISPLAY" ]; then
    mono "$runner" Tests.dll -parallel none
else
    xvfb-run -a mono "$runner" Tests.dll -parallel none
fi
