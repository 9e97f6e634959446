#!/usr/bin/env bash
# Starts the program with the module stand-in. Builds the program, the stand-in and the modem-line
# shim; lays down the settings folder and file when they are missing (an installer's part); links a
# socat pty pair, the program's end as $PORT (default /dev/ttyUSB0); starts the stand-in on the other
# end and then the program. Arguments go to the stand-in: address first, then line= and registers,
# e.g. `bash stubs/start.sh 3 line=/dev/ttyUSB0:9600 2=5`. Default: 1 line=$PORT:2400
set -e
cd "$(dirname "$0")/.."
PORT=${PORT:-/dev/ttyUSB0}
dotnet build stubs/ModuleStandIn -nologo -v q
mkdir -p stubs/bin && gcc -shared -fPIC -o stubs/bin/modem_shim.so stubs/modem_shim.c -ldl
ini="$HOME/Dratefen/Easy_ZC_16DI8DO/Easy_ZC_16DI8DO.ini"
[ -f "$ini" ] || { mkdir -p "$(dirname "$ini")"; sed "s|@STUBS@|$PWD/stubs|" src/Easy_ZC_16DI8DO.ini > "$ini"; }
export LD_PRELOAD=$PWD/stubs/bin/modem_shim.so MONO_IOMAP=all
socat pty,raw,echo=0,link="$PORT" pty,raw,echo=0,link=/tmp/zc16di8do-module &
sleep 1
[ $# -gt 0 ] || set -- 1 "line=$PORT:2400"
mono stubs/ModuleStandIn/bin/Debug/net48/ModuleStandIn.exe /tmp/zc16di8do-module "$@" &
mono src/bin/Debug/net48/EasyZC16DI8DO.exe || true
kill %1 %2
