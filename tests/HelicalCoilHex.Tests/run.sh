#!/bin/sh
# Builds the program and its tests, then runs the tests on a virtual display.
set -e
cd "$(dirname "$0")"
dotnet build HelicalCoilHex.Tests.vbproj -v q -nologo -clp:ErrorsOnly
cd bin/Debug/net48
MONO_IOMAP=all MONO_WINFORMS_XIM_STYLE=disabled xvfb-run -a mono xunit.console.exe HelicalCoilHex.Tests.dll -noshadow -appdomains denied "$@"
