#!/bin/bash
# Starts SelriDex here, on Linux under Mono, with the stand-ins of stubs/ (see README.md).
#   ./start.sh            the program; under Xvfb when there is no DISPLAY
#   ./start.sh reader     the card-reader stand-in (stubs/CardReader) on a pseudo-terminal pair
#                         made with socat: the program's end is the port name in Options
#                         (Database/EEP.mdb beside the exe), the reader's end that name + ".reader"
#   ./start.sh packages   only installs the Debian packages that building and running need
set -e
cd "$(dirname "$0")"
OUT=src/bin/Release/net48

packages() {
    if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v socat >/dev/null \
        || ! command -v sqlite3 >/dev/null || ! command -v gcc >/dev/null || [ ! -e /usr/lib/mono/4.5/Mono.Data.Sqlite.dll ]; then
        apt-get update -q
        DEBIAN_FRONTEND=noninteractive apt-get install -y -q mono-complete libmono-sqlite4.0-cil xvfb xauth socat sqlite3 gcc
    fi
}

case "$1" in
packages)
    packages
    ;;
reader)
    packages
    dotnet build src/SelriDex.vbproj -c Release --nologo -v q -clp:ErrorsOnly
    dotnet build stubs/CardReader/CardReader.vbproj -c Release --nologo -v q -clp:ErrorsOnly
    port=$(sqlite3 "$OUT/Database/EEP.mdb" "select PortName from Options")
    mkdir -p "$(dirname "$port")"
    socat pty,raw,echo=0,link="$port" pty,raw,echo=0,link="$port.reader" &
    trap "kill $!" EXIT
    while [ ! -e "$port.reader" ]; do sleep 0.1; done
    mono stubs/CardReader/bin/Release/net48/CardReader.exe "$port.reader"
    ;;
*)
    packages
    dotnet build src/SelriDex.vbproj -c Release --nologo -v q -clp:ErrorsOnly
    export MONO_IOMAP=all MONO_CONFIG="$PWD/stubs/mono-pty.config" OLEDB_DRIVE_C="$PWD/$OUT/C"
    cd "$OUT"
    if [ -z "$DISPLAY" ]; then
        exec xvfb-run -a -s "-screen 0 1280x1024x24" mono SelriDex.exe
    else
        exec mono SelriDex.exe
    fi
    ;;
esac
