#!/usr/bin/env bash
# Builds everything and runs all tests under Mono, on Xvfb where there is no display.
set -euo pipefail
cd "$(dirname "$0")"
bash build.sh
# Mono keeps the registry under $HOME: each run starts with an empty one.
HOME="$(mktemp -d)"
export HOME MONO_IOMAP=all LD_LIBRARY_PATH="$PWD/stubs/user32/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
cd tests/bin/Debug/net48
if [ -n "${DISPLAY:-}" ]; then
  mono xunit.console.exe Tests.dll -parallel none
else
  xvfb-run -a -s "-screen 0 1024x768x24" mono xunit.console.exe Tests.dll -parallel none
fi
