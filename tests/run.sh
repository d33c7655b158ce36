#!/bin/bash
# Builds the program, the board stand-in and the tests, then runs the tests under Mono inside Xvfb
# with the modem-line library preloaded. The tests link /dev/ttyUSB-test, so run this as root.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/DRV8801EVM.Tests.vbproj
dotnet build stubs/Board/Board.vbproj
mkdir -p stubs/bin
gcc -shared -fPIC -o stubs/bin/modemlines.so stubs/modemlines.c -ldl
runner=${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
xvfb-run -a env LD_PRELOAD="$PWD/stubs/bin/modemlines.so" mono "$runner" tests/bin/Debug/net48/DRV8801EVM.Tests.dll -parallel none
