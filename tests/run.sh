#!/usr/bin/env bash
# Builds the program, the stand-in radio and the tests, then runs every test under Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build -c Release tests/JALRADOR.Tests
dotnet build -c Release stubs/RadioStub
gcc -shared -fPIC -o stubs/ptyshim.so stubs/ptyshim.c -ldl
export MONO_IOMAP=all LD_PRELOAD="$PWD/stubs/ptyshim.so"
runner=~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe
set +e
xvfb-run -a mono "$runner" tests/JALRADOR.Tests/bin/Release/net48/JALRADOR.Tests.dll | tee /tmp/jalrador-tests.log
rc=${PIPESTATUS[0]}
set -e
# The runner's summary as the plain closing line.
awk -F'[:,]' '/Total: [0-9]+, Errors/ { t=$2+0; e=$4+0; f=$6+0; s=$8+0 } END { printf "%d passed, %d failed, %d skipped\n", t-e-f-s, e+f, s }' /tmp/jalrador-tests.log
exit $rc
