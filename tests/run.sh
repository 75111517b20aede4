#!/usr/bin/env bash
# Builds the program and its tests and runs the tests under Xvfb with Mono.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/LamiControl.Tests.vbproj -nologo -v q
runner=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
export MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1400x900x24" mono "$runner" tests/bin/Debug/net48/LamiControl.Tests.dll -parallel none "$@"
