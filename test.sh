#!/usr/bin/env bash
# Installs what the build and the tests need, builds every part and runs every test.
set -euo pipefail
cd "$(dirname "$0")"
missing=0
for c in mono xvfb-run socat gcc; do command -v "$c" >/dev/null || missing=1; done
[ -e /usr/lib/libgdiplus.so.0 ] || missing=1
if [ $missing = 1 ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete libgdiplus xvfb socat gcc
fi
export MONO_IOMAP=all
# No MSBuild node outlives a command: a reused node would start the test hosts without this
# command's DISPLAY and LD_PRELOAD.
export MSBUILDDISABLENODEREUSE=1
dotnet build HEM.slnx

# The HEM8400 controller stand-ins that HEM8400's tests talk to: serial at /tmp/hem8400, USB
# at /tmp/hem8400-usb. ptyserial.so lets Mono open the pty as a serial port.
pids=
trap 'kill $pids 2>/dev/null' EXIT
for link in /tmp/hem8400 /tmp/hem8400-usb; do
    args=(--picture /tmp/hem8400-picture.bin)
    [ $link = /tmp/hem8400-usb ] && args=(--usb)
    stubs/start-controller.sh $link "${args[@]}" > $link.log 2>&1 &
    pids="$pids $!"
    for _ in $(seq 300); do grep -q "stand-in on" $link.log && break; sleep 0.1; done
    cat $link.log
done
LD_PRELOAD=$PWD/stubs/ptyserial.so xvfb-run -a dotnet test HEM.slnx --no-build
