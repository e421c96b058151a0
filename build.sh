#!/usr/bin/env bash
# Builds both parts, the stand-ins in stubs/, the example and the tests.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build HinagataBank.sln -nologo -v quiet -clp:ErrorsOnly
mkdir -p stubs/user32/bin
gcc -shared -fPIC -o stubs/user32/bin/libuser32.dll.so stubs/user32/user32.c
