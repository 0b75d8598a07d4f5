#!/bin/bash
# Starts the program under Mono: builds it, starts the stand-in licence and backup server on
# 127.0.0.1 (PORT, 8731 unless set), points the program at it through http_proxy, and runs the
# program from its own folder (the code reads the current directory), under xvfb-run where
# there is no display.
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8731}
dotnet build src/OrtakSinav.vbproj
dotnet build stubs/Server/Server.vbproj
mkdir -p sunucu
mono stubs/Server/bin/Debug/net48/Server.exe "$PORT" "$PWD/sunucu" &
sunucu=$!
trap 'kill $sunucu' EXIT
cd src/bin/Debug/net48
export MONO_IOMAP=all MONO_BROWSER_ENGINE=webkit http_proxy=http://127.0.0.1:$PORT
if [ -n "${DISPLAY:-}" ]; then mono OrtakSinav.exe; else xvfb-run -a mono OrtakSinav.exe; fi
