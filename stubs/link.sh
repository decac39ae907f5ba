#!/bin/bash
# The stand-in link between VelviRix and its stand-in device (stubs/VelviRixDevice): a socat pty
# pair, the LD_PRELOAD library of ptyioctl.c, and a private mount namespace in which the program's
# end of the pair is bind-mounted onto /dev/ttyS0, so the program sees that one port and nothing
# opens the machine's console. Runs COMMAND inside the namespace while the stand-in device answers
# on the other end; the device and the link end with it.
# Usage: stubs/link.sh COMMAND [ARG...]   (DEVICE_FLASH names the device's flash file)
set -e
here=$(cd "$(dirname "$0")" && pwd)
dir=$(mktemp -d)
trap 'kill $(jobs -p) 2>/dev/null; wait 2>/dev/null; rm -rf "$dir"' EXIT
gcc -shared -fPIC -o "$dir/ptyioctl.so" "$here/ptyioctl.c" -ldl
dotnet build -nologo -v q "$here/VelviRixDevice" >/dev/null
socat pty,raw,echo=0,link="$dir/program" pty,raw,echo=0,link="$dir/device" &
for i in $(seq 50); do [ -e "$dir/program" ] && [ -e "$dir/device" ] && break; sleep 0.1; done
exec 3<>"$dir/program"   # held open so that socat outlives the program's closing of the port
LD_PRELOAD="$dir/ptyioctl.so" mono "$here/VelviRixDevice/bin/Debug/net48/VelviRixDevice.exe" \
    "$dir/device" "${DEVICE_FLASH:-$dir/flash.txt}" &
unshare -m --propagation private bash -c '
    pty=$(readlink -f "$1"); shift
    mount --bind "$pty" /dev/ttyS0
    if [ "$(stat -c %t:%T /dev/ttyS0)" != "$(stat -c %t:%T "$pty")" ]; then
        echo "link: /dev/ttyS0 is not the stand-in link; nothing started" >&2; exit 1
    fi
    exec "$@"' link "$dir/program" env LD_PRELOAD="$dir/ptyioctl.so" "$@"
