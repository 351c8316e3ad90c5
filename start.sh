#!/usr/bin/env bash
# Starts the console on this machine: builds it and the relay board stand-in, starts the relay
# board on /dev/ttyUSB0 (or the port given as the first argument; its commands go to
# relay-board.log), and runs the program with the stand-ins. Closing the program stops the
# relay board and removes its port link.
set -e
cd "$(dirname "$0")"
port=${1:-/dev/ttyUSB0}
dotnet build -c Release src/BullseyeController.vbproj
dotnet build -c Release stubs/relay-board/RelayBoard.vbproj
mono stubs/relay-board/bin/Release/net48/RelayBoard.exe "$port" > relay-board.log 2>&1 &
relay=$!
trap 'kill $relay 2>/dev/null; rm -f "$port"' EXIT
bash stubs/with-stand-ins.sh mono src/bin/Release/net48/BullseyeController.exe
