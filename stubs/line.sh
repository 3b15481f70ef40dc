#!/usr/bin/env bash
# Stand-in for the serial cable to the announcement device, with the device stand-in at its far
# end (see README). It builds device/ and ptyioctl.c, links two pseudo-terminals with socat,
# starts the device stand-in on one, and runs the given command in a private mount namespace in
# which the other stands at /dev/ttyS0, the last port COMPORT_AYARLA lists, so the program picks
# it. The machine's own /dev/ttyS0 is never opened or written. Then it ends what it started.
# Inside, DEVICE_LOG names the file of the device's lines and LINE_PID is the line's socat.
# Usage, as root: stubs/line.sh COMMAND [ARGUMENTS...]
set -u
here=$(cd "$(dirname "$0")" && pwd)
line=$(mktemp -d)
device_pid= line_pid=
trap 'kill $device_pid $line_pid 2>/dev/null; rm -rf "$line"' EXIT
dotnet build -nologo -v q "$here/device/Device.vbproj" >&2 || exit 1
gcc -shared -fPIC -o "$line/ptyioctl.so" "$here/ptyioctl.c" -ldl || exit 1
socat pty,raw,echo=0,link="$line/program" pty,raw,echo=0,link="$line/device" &
line_pid=$!
until [ -e "$line/program" ] && [ -e "$line/device" ]; do kill -0 $line_pid || exit 1; sleep 0.1; done
export LD_PRELOAD="$line/ptyioctl.so" DEVICE_LOG="$line/device.log" LINE_PID=$line_pid
mono "$here/device/bin/Debug/net48/Device.exe" "$line/device" > >(tee "$DEVICE_LOG") &
device_pid=$!
until [ -s "$DEVICE_LOG" ]; do kill -0 $device_pid || exit 1; sleep 0.1; done
unshare -m sh -c 'mount --bind "$0" /dev/ttyS0 && exec "$@"' "$(readlink -f "$line/program")" "$@"
