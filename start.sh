#!/usr/bin/env bash
# Builds DutSetW and starts it with the device stand-in: serial line COM1 (a socat pty in this
# folder), Ethernet device on 127.0.0.1:11000, master station 11001 and bench 11002.
set -e
cd "$(dirname "$0")"
gcc -shared -fPIC -o stubs/ptyshim.so stubs/ptyshim.c -ldl
dotnet build stubs/Device >/dev/null
dotnet build src >/dev/null
export LD_PRELOAD="$PWD/stubs/ptyshim.so" MONO_IOMAP=all
cd src/bin/Debug/net48
socat pty,raw,echo=0,link=COM1 pty,raw,echo=0,link=COM1.device & socat_pid=$!
sleep 1
mono ../../../../stubs/Device/bin/Debug/net48/Device.exe --serial COM1.device & device_pid=$!
trap 'kill $device_pid $socat_pid 2>/dev/null' EXIT
mono DutSetW.exe
