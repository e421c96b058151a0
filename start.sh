#!/usr/bin/env bash
# Builds and starts the program under Mono, on Xvfb where there is no display.
set -euo pipefail
cd "$(dirname "$0")"
bash build.sh
export MONO_IOMAP=all LD_LIBRARY_PATH="$PWD/stubs/user32/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
cd 002_HinagataBank/src/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then
  mono HinagataBank.exe
else
  xvfb-run -a -s "-screen 0 1024x768x24" mono HinagataBank.exe
fi
