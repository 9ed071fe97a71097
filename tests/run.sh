#!/bin/sh
# Builds the program and its tests, then runs the tests under Mono with a fresh settings folder.
# Needs a display (DISPLAY, e.g. from Xvfb).
set -e
cd "$(dirname "$0")/.."
dotnet build tests/TSC.Tests/TSC.Tests.vbproj -nologo -v q
export MONO_IOMAP=all
# Extras > Code starts notepad.exe from PATH: the stand-in of stubs/.
PATH="$PWD/stubs:$PATH"
XDG_CONFIG_HOME="$(mktemp -d)"
export XDG_CONFIG_HOME
mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/TSC.Tests/bin/Debug/net48/TSC.Tests.dll -noshadow
