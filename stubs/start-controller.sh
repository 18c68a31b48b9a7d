#!/usr/bin/env bash
# Starts the HEM8400 controller stand-in behind a pty pair that stands in for the cable:
#   LINK (default /tmp/hem8400) is the end the program opens as its serial port (or, with --usb,
#   as its HID device); LINK-device is the stand-in's end.
# Usage: start-controller.sh [LINK] [stand-in arguments: --usb, --memory FILE, --picture FILE]
# It builds stubs/ptyserial.so, which a program needs in LD_PRELOAD to open the pty as a serial
# port, and the stand-in itself; it runs in the foreground until stopped.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
link=${1:-/tmp/hem8400}
[ $# -gt 0 ] && shift
gcc -shared -fPIC -o "$here/ptyserial.so" "$here/ptyserial.c" -ldl
dotnet build "$here/HEM8400Controller/HEM8400Controller.vbproj" -v q -nologo >/dev/null
socat "pty,raw,echo=0,link=$link" "pty,raw,echo=0,link=$link-device" &
socat_pid=$!
stand_in=
trap 'kill $socat_pid $stand_in 2>/dev/null' EXIT
trap 'exit 143' TERM INT
for _ in $(seq 50); do [ -e "$link-device" ] && [ -e "$link" ] && break; sleep 0.1; done
mono "$here/HEM8400Controller/bin/Debug/net48/HEM8400Controller.exe" --device "$link-device" "$@" &
stand_in=$!
wait $stand_in
