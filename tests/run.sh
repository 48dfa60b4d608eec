#!/usr/bin/env bash
# Builds DutSetW, the stand-ins and the tests, and runs every test under Xvfb.
set -e
cd "$(dirname "$0")/.."
gcc -shared -fPIC -o stubs/ptyshim.so stubs/ptyshim.c -ldl
dotnet build tests/DutSetW.Tests
LD_PRELOAD="$PWD/stubs/ptyshim.so" xvfb-run -a dotnet test tests/DutSetW.Tests --no-build
