#!/bin/bash
# Builds the program and its tests, then runs the tests under Mono with a display and a HOME of
# their own (the registry under Mono lives in $HOME/.mono/registry).
set -e
cd "$(dirname "$0")"
dotnet build WindowsApplication1.Tests.vbproj -nologo -v:q
runner=~/.nuget/packages/nunit.consolerunner/3.22.0/tools/nunit3-console.exe
# Without a display, xvfb-run starts Xvfb on a free display number and waits until it is ready.
x=()
[ -n "$DISPLAY" ] || x=(xvfb-run -a -s "-screen 0 1280x1024x24")
HOME=$(mktemp -d) "${x[@]}" mono "$runner" bin/Debug/net48/WindowsApplication1.Tests.dll --inprocess --noresult "$@"
