#!/usr/bin/env bash
# Starts the program as it runs here: the server stand-in, the laminator stand-in for MODEL (L201
# unless given) on /dev/ttyUSB0, then LamiControl under Mono with the environment it needs. The
# stand-ins stop when the program ends.
set -e
cd "$(dirname "$0")/.."
dotnet build src -nologo -v q >/dev/null
stop() {
    pkill -f "socat pty,raw,echo=0,link=/dev/ttyUSB0 " || true
    pkill -f "Laminator.exe .* 23400 " || true
    pkill -f pyftpdlib-stand-in || true
}
stop
trap stop EXIT
bash stubs/ftp.sh
bash stubs/laminator.sh "${1:-L201}" /dev/ttyUSB0 23400
MONO_IOMAP=all LD_PRELOAD=$PWD/stubs/bin/ttyfix.so mono src/bin/Debug/net48/LamiControl.exe
