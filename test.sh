#!/usr/bin/env bash
# Builds everything and runs all tests under Mono, on a private Xvfb where there is no display.
set -euo pipefail
cd "$(dirname "$0")"
bash build.sh
if [ -z "${DISPLAY:-}" ]; then
  # Xvfb prints its display number once it accepts clients.
  exec 3< <(exec Xvfb -displayfd 1 -screen 0 1024x768x24 -nolisten tcp 2>/dev/null)
  xvfb=$!
  trap 'kill $xvfb' EXIT
  read -r display <&3
  export DISPLAY=":$display"
fi
# Mono keeps the registry under $HOME: each run starts with an empty one.
HOME="$(mktemp -d)"
export HOME MONO_IOMAP=all LD_LIBRARY_PATH="$PWD/stubs/user32/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
cd tests/bin/Debug/net48
mono xunit.console.exe Tests.dll -parallel none
