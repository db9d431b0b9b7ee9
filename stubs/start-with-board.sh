#!/usr/bin/env bash
# Starts the built program with the GEN2 board stand-in attached as COM5; builds nothing.
# Usage: stubs/start-with-board.sh [program folder] [Gen2Board.exe]   (defaults: the Debug builds)
set -u
here=$(cd "$(dirname "$0")" && pwd)
board=$(realpath -e "${2:-$here/Gen2Board/bin/Debug/net48/Gen2Board.exe}") || exit 1
cd "${1:-$here/../src/bin/Debug/net48}" || exit 1
socat pty,link=COM5,raw,echo=0 EXEC:"mono $board COM5" & socat_pid=$!
# socat ends the stand-in with SIGTERM, so its COM5.usbid is removed here.
trap 'kill $socat_pid 2>/dev/null; wait $socat_pid; rm -f COM5.usbid' EXIT
# COM5.usbid appears once the stand-in runs behind COM5.
while [ ! -e COM5.usbid ]; do kill -0 $socat_pid 2>/dev/null || exit 1; sleep 0.1; done
if [ -n "${DISPLAY:-}" ]; then mono ALLETO.exe; else xvfb-run -a mono ALLETO.exe; fi
