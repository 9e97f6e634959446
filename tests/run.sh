#!/usr/bin/env bash
# Builds and runs the tests: the modem-line shim from stubs/ preloaded (so that Mono's SerialPort
# opens a pty), windows under xvfb (-noreset: the server, left by its last client, drops a client that
# connects while it resets), and a HOME of their own for the program's settings file.
set -e
cd "$(dirname "$0")/.."
mkdir -p stubs/bin && gcc -shared -fPIC -o stubs/bin/modem_shim.so stubs/modem_shim.c -ldl
dotnet build tests -nologo -v q
export DOTNET_CLI_HOME="$HOME" NUGET_PACKAGES="${NUGET_PACKAGES:-$HOME/.nuget/packages}" HOME="$(mktemp -d)"
export LD_PRELOAD="$PWD/stubs/bin/modem_shim.so" MONO_IOMAP=all
xvfb-run -a -s "-screen 0 1024x768x24 -noreset" dotnet test tests --no-build -nologo "$@"
