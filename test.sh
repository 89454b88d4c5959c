#!/usr/bin/env bash
# Builds the program, the stand-ins and the tests, then runs the tests under Mono (and Xvfb when
# there is no display). Extra arguments go to the xunit console runner.
set -eo pipefail
cd "$(dirname "$0")"
dotnet build tests/MJEX2.Tests/MJEX2.Tests.vbproj -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
run=(timeout 1500 mono "$runner" tests/MJEX2.Tests/bin/Debug/net48/MJEX2.Tests.dll -parallel none -noshadow "$@")
export MONO_IOMAP=all
if [ -z "$DISPLAY" ]; then run=(xvfb-run -a -s "-screen 0 1280x1024x24" "${run[@]}"); fi
"${run[@]}"
