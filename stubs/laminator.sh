#!/usr/bin/env bash
# Starts the laminator stand-in (Laminator/) for one model on a pseudo-terminal linked as PORT,
# which the program's COM list shows, and builds bin/ttyfix.so, the LD_PRELOAD helper that lets
# Mono open that pseudo-terminal. Both keep running in the background, across connect and
# disconnect. Its folder (/tmp/lamicontrol/<port name>) gets received.log; a file "card" put
# there stands for the operator's card, a file "jam" for a jammed card.
# Usage: laminator.sh [MODEL] [PORT] [TCP-PORT]   (defaults: L201 /dev/ttyUSB0 23400)
set -e
here=$(cd "$(dirname "$0")" && pwd)
model=${1:-L201}
port=${2:-/dev/ttyUSB0}
tcp=${3:-23400}
folder=/tmp/lamicontrol/$(basename "$port")
mkdir -p "$here/bin" "$folder"
[ "$here/bin/ttyfix.so" -nt "$here/ttyfix.c" ] || gcc -shared -fPIC -o "$here/bin/ttyfix.so" "$here/ttyfix.c" -ldl
exe=$here/Laminator/bin/Debug/net48/Laminator.exe
[ -f "$exe" ] || dotnet build "$here/Laminator" -nologo -v q >/dev/null
rm -f "$folder/received.log" "$folder/card" "$folder/jam"
nohup mono "$exe" "$model" "$tcp" "$folder" >"$folder/stand-in.out" 2>&1 &
# socat ends when the program closes the port, so it is started again for the next connect.
nohup bash -c "while :; do socat pty,raw,echo=0,link=$port tcp:127.0.0.1:$tcp,retry=20; sleep 0.2; done" >/dev/null 2>&1 &
for i in $(seq 50); do [ -e "$port" ] && break; sleep 0.1; done
echo "laminator stand-in $model on $port"
