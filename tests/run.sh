#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests with xunit under Mono: in Xvfb where
# there is no display, with the PDF printer of stubs/printer.sh.
set -e
cd "$(dirname "$0")"
export LC_ALL=C.UTF-8
bash ../stubs/printer.sh
dotnet build Tests.vbproj -nologo -v q
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
if [ -n "$DISPLAY" ]; then
    mono "$runner" bin/Debug/net48/Tests.dll
else
    xvfb-run -a mono "$runner" bin/Debug/net48/Tests.dll
fi
