#!/usr/bin/env bash
# Starts the stand-in radio (a plain stand-in for the device, stubs/RadioStub) behind
# /dev/ttyUSB0 through socat and the pty shim (stubs/ptyshim.c, a stand-in for a cable's modem lines).
#   stubs/radio.sh build          builds the shim and the stand-in, then exits
#   stubs/radio.sh [command ...]  builds what is missing, starts socat and the stand-in (memory file
#                                 $RADIO_MEM, default /tmp/radio.bin), runs the command with the shim
#                                 preloaded (without one, waits), then stops both
set -e
here=$(cd "$(dirname "$0")" && pwd)
exe=$here/RadioStub/bin/Release/net48/RadioStub.exe
[ -f "$here/ptyshim.so" ] || gcc -shared -fPIC -o "$here/ptyshim.so" "$here/ptyshim.c" -ldl
[ -f "$exe" ] || dotnet build -c Release "$here/RadioStub" -v q -nologo >/dev/null
[ "$1" = build ] && exit 0
socat pty,link=/dev/ttyUSB0,raw,echo=0 pty,link=/tmp/radio,raw,echo=0 &
s=$!
trap 'kill $r $s 2>/dev/null' EXIT
for i in $(seq 50); do [ -e /tmp/radio ] && break; sleep 0.1; done
LD_PRELOAD=$here/ptyshim.so mono "$exe" /tmp/radio "${RADIO_MEM:-/tmp/radio.bin}" &
r=$!
if [ $# -gt 0 ]; then LD_PRELOAD=$here/ptyshim.so "$@"; else wait $r; fi
