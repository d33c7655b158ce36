#!/bin/bash
# Starts the board stand-in on a virtual serial line, /dev/ttyUSB-board, then the control panel
# with the modem-line library preloaded: pick /dev/ttyUSB-board and click Connect. The stand-in
# prints each command it takes here. Run as root, since the line is linked in /dev.
set -e
cd "$(dirname "$0")"
dotnet build src/WindowsApplication1.vbproj
dotnet build stubs/Board/Board.vbproj
mkdir -p stubs/bin
gcc -shared -fPIC -o stubs/bin/modemlines.so stubs/modemlines.c -ldl
socat PTY,link=/dev/ttyUSB-board,raw,echo=0 EXEC:"mono stubs/Board/bin/Debug/net48/Board.exe" &
trap "kill $!" EXIT
while [ ! -e /dev/ttyUSB-board ]; do sleep 0.1; done
[ -n "$DISPLAY" ] || xvfb="xvfb-run -a"
$xvfb env LD_PRELOAD="$PWD/stubs/bin/modemlines.so" mono src/bin/Debug/net48/DRV8801EVM.exe
