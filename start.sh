#!/usr/bin/env bash
# Builds and starts the program under Mono, on Xvfb where there is no display, with the licence
# server stand-in on 127.0.0.1 (port LICENCE_PORT, 8931) answering the program's URLs through http_proxy.
set -euo pipefail
cd "$(dirname "$0")"
bash build.sh
port="${LICENCE_PORT:-8931}"
mono stubs/LicenceServer/bin/Debug/net48/LicenceServer.exe "$port" "${LATEST_VERSION:-1.0.0.0}" &
trap 'kill $! 2>/dev/null' EXIT
export http_proxy="http://127.0.0.1:$port/" MONO_IOMAP=all
export LD_LIBRARY_PATH="$PWD/stubs/user32/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
cd 002_HinagataBank/src/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then
  mono HinagataBank.exe
else
  xvfb-run -a -s "-screen 0 1024x768x24" mono HinagataBank.exe
fi
