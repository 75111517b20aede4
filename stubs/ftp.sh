#!/usr/bin/env bash
# Server stand-in for the maker's FTP servers: Debian's python3-pyftpdlib serves a copy of
# stubs/ftp/ (in /tmp/lamicontrol/ftp, where the logs and test protocols the program writes land)
# on port 21 of this machine, for the two credential pairs the program sends. The maker's host
# names are pointed at this machine in /etc/hosts. It keeps running in the background.
set -e
here=$(cd "$(dirname "$0")" && pwd)
root=/tmp/lamicontrol/ftp
mkdir -p /tmp/lamicontrol
[ -d "$root" ] || cp -r "$here/ftp" "$root"
for host in device-service.example www.device-service.example vendor.example www.vendor.example firmware.example; do
    grep -q " $host\$" /etc/hosts || echo "127.0.0.1 $host" >> /etc/hosts
done
pkill -f "pyftpdlib-stand-in" || true
nohup /usr/bin/python3 - pyftpdlib-stand-in "$root" >/tmp/lamicontrol/ftp.out 2>&1 <<'PY' &
import sys
from pyftpdlib.authorizers import DummyAuthorizer
from pyftpdlib.handlers import FTPHandler
from pyftpdlib.servers import FTPServer
authorizer = DummyAuthorizer()
for user, password in (("<ftp-user>", "<ftp-password>"), ("<FTP_USER>", "<FTP_PASSWORD>")):
    authorizer.add_user(user, password, sys.argv[2], perm="elradfmw")
FTPHandler.authorizer = authorizer
FTPServer(("127.0.0.1", 21), FTPHandler).serve_forever()
PY
for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/21) 2>/dev/null && break; sleep 0.1; done
echo "server stand-in on ftp://127.0.0.1:21"
