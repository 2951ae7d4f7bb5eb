#!/bin/bash
# Builds the program and its tests, then runs the tests under Mono with a display and a HOME of
# their own (the registry under Mono lives in $HOME/.mono/registry).
set -e
cd "$(dirname "$0")"
dotnet build WindowsApplication1.Tests.vbproj -nologo -v:q
if [ -z "$DISPLAY" ]; then
  Xvfb :97 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  trap "kill $!" EXIT
  export DISPLAY=:97
  sleep 1
fi
runner=~/.nuget/packages/nunit.consolerunner/3.22.0/tools/nunit3-console.exe
HOME=$(mktemp -d) mono "$runner" bin/Debug/net48/WindowsApplication1.Tests.dll --inprocess --noresult "$@"
