#!/usr/bin/env bash
# Starts the program together with its stand-ins: the instrument on Modbus TCP 127.0.0.1:5020 and,
# over a socat pty pair, on the serial port /dev/ttyUSB0; and the update server's version file.
# Run it from a desktop session (DISPLAY set); everything it started ends with the program.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build src/QMA.vbproj -nologo -v q
dotnet build stubs/Instrument/Instrument.vbproj -nologo -v q
gcc -shared -fPIC -O2 -o stubs/ptyserial.so stubs/ptyserial.c -ldl
pids=()
trap 'kill "${pids[@]}" 2>/dev/null' EXIT
socat pty,raw,echo=0,link=/dev/ttyUSB0 pty,raw,echo=0,link=/tmp/qma-instrument-tty & pids+=($!)
sleep 1
mono stubs/Instrument/bin/Debug/net48/Instrument.exe stubs/Instrument/registers.txt --tcp 5020 --serial /tmp/qma-instrument-tty & pids+=($!)
grep -q "updates.example" /etc/hosts || echo "127.0.0.1 updates.example" >> /etc/hosts
python3 -m http.server 80 --bind 127.0.0.1 --directory stubs/updates >/dev/null 2>&1 & pids+=($!)
cd src/bin/Debug/net48
LD_PRELOAD="$PWD/../../../../stubs/ptyserial.so" MONO_IOMAP=all mono QMA.exe
