#!/bin/bash
# Runs a command with a stand-in Z203 / Z203-1 on /dev/ttyUSB0 (the real device is not to be had):
#   stubs/with-device.sh MODEL ADDR FW -- command args...   (MODEL Z203, Z203-1, or none)
# /dev/ttyS0 is masked in a private mount namespace; socat joins the pty to the stand-in
# (build it first: dotnet build stubs/Z203Device); LD_PRELOAD makes the pty openable by Mono;
# Z203_DEVICE_EXE names the stand-in for tests that start their own. Exits with the command's code.
set -e
here=$(cd "$(dirname "$0")" && pwd)
if [ -z "$WITH_DEVICE_NS" ]; then
    WITH_DEVICE_NS=1 exec unshare -m "$0" "$@"
fi
[ -e /dev/ttyS0 ] && mount --bind /dev/null /dev/ttyS0
[ -f "$here/bin/ptyfix.so" ] || { mkdir -p "$here/bin"; gcc -shared -fPIC -O2 -o "$here/bin/ptyfix.so" "$here/ptyfix.c" -ldl; }
export Z203_DEVICE_EXE="$here/Z203Device/bin/Debug/net48/Z203Device.exe"
model=$1 addr=$2 fw=$3
shift 4
if [ "$model" != none ]; then
    rm -f /dev/ttyUSB0
    socat pty,link=/dev/ttyUSB0,raw,echo=0 EXEC:"mono $Z203_DEVICE_EXE $model $addr $fw" &
    socat_pid=$!
    while [ ! -e /dev/ttyUSB0 ]; do sleep 0.1; done
fi
set +e
LD_PRELOAD="$here/bin/ptyfix.so" "$@"
rc=$?
[ -n "$socat_pid" ] && kill "$socat_pid" && wait "$socat_pid"
exit $rc
