#!/bin/bash
# Builds the program and the tests, and runs the tests under Mono in a virtual display.
set -e
cd "$(dirname "$0")"
dotnet build Tests.vbproj -nologo -v q
LANG=ru_RU.UTF-8 MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
  mono "$HOME/.nuget/packages/nunit.consolerunner/3.22.0/tools/nunit3-console.exe" bin/Debug/net48/Tests.dll --inprocess --noresult "$@"
