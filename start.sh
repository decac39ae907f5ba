#!/bin/bash
# Builds VelviRix and starts it on the stand-in link with the stand-in device answering
# (stubs/link.sh), under Xvfb when no display is set. The device and the link end when the
# program closes. The device keeps its flash file in stubs/VelviRixDevice/bin/flash.txt.
set -e
cd "$(dirname "$0")"
dotnet build -nologo -v q src
export DEVICE_FLASH="${DEVICE_FLASH:-$PWD/stubs/VelviRixDevice/bin/flash.txt}"
if [ -z "$DISPLAY" ]; then
    exec xvfb-run -a -s "-screen 0 1024x768x24" stubs/link.sh mono src/bin/Debug/net48/VelviRix.exe
fi
exec stubs/link.sh mono src/bin/Debug/net48/VelviRix.exe
