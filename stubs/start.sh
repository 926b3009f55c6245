#!/bin/bash
# Starts the program against the stand-in device: builds the program, the stand-in device and the
# preload library, starts the device with an image file (default: stubs/LCMD_16-8.hex, made by the
# program's File > Save to file) linked as ./COM5 in the program's folder, and starts the program
# there on the current display. Extra arguments go to the device (--id +USB_01+, --save FILE);
# its own standard input goes to the device, which sends it out on the line as QS200 bus traffic.
set -euo pipefail
root=$(cd "$(dirname "$0")/.." && pwd)
image=$(realpath "${1:-$root/stubs/LCMD_16-8.hex}")
shift || true
dotnet build "$root/src/MisaNor.vbproj" -nologo -v q
dotnet build "$root/stubs/Device/Device.vbproj" -nologo -v q -o "$root/stubs/Device/bin/run"
bin=$root/src/bin/Debug/net48
cc -shared -fPIC -O2 -o "$bin/libptyserial.so" "$root/stubs/ptyserial.c" -ldl
cd "$bin"
mono "$root/stubs/Device/bin/run/Device.exe" "$image" --port 5 "$@" <&0 &
device=$!
trap 'kill $device 2>/dev/null; rm -f "$bin/COM5"' EXIT
sleep 2
LD_PRELOAD=$bin/libptyserial.so MONO_IOMAP=all mono MisaNor.exe
