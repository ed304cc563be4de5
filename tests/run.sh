#!/bin/bash
# Builds the program and the tests, and runs the tests under Mono in a virtual display.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build Tests.vbproj -nologo -v q
# No desktop program is started for the files the tests hand to xdg-open (it finds no application).
LANG=ru_RU.UTF-8 MONO_IOMAP=all XDG_DATA_DIRS=/nonexistent xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono "$HOME/.nuget/packages/nunit.consolerunner/3.22.0/tools/nunit3-console.exe" bin/Debug/net48/Tests.dll --inprocess --noresult "$@" \
  | tee /dev/stderr | sed -n 's/^ *Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p'
