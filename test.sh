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
dotnet build HEM.slnx
xvfb-run -a dotnet test HEM.slnx --no-build
