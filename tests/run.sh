#!/usr/bin/env bash
# Builds the program and its tests, starts the laminator stand-ins (one for each model, an unknown
# device, and a port with no device behind it) and runs the tests under Xvfb with Mono.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/LamiControl.Tests.vbproj -nologo -v q
dotnet build stubs/Laminator -nologo -v q
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
stop() { pkill -f "socat pty" || true; pkill -f Laminator.exe || true; pkill -f pyftpdlib-stand-in || true; }
stop
trap stop EXIT
n=0
for model in L201 CL50 LXS L006 OLM X100; do
    bash stubs/laminator.sh $model /dev/ttyUSB$n $((23400 + n))
    n=$((n + 1))
done
rm -rf /tmp/lamicontrol/ftp
bash stubs/ftp.sh
nohup bash -c "while :; do socat pty,raw,echo=0,link=/dev/ttyUSB9 system:'cat >/dev/null'; done" >/dev/null 2>&1 &
sleep 1
export MONO_IOMAP=all LD_PRELOAD=$PWD/stubs/bin/ttyfix.so
xvfb-run -a -s "-screen 0 1400x900x24" mono "$runner" tests/bin/Debug/net48/LamiControl.Tests.dll -parallel none "$@"
