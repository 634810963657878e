#!/bin/bash
# Starts BarberShop in store/ against the stand-ins in stubs/ (see README.md).
cd "$(dirname "$0")" && top=$(pwd)
sh stubs/hosts.sh
if ! pgrep -f stubs/ftpserver.py >/dev/null; then
    /usr/bin/python3 stubs/ftpserver.py ftproot >/tmp/ftpserver.log 2>&1 &
    sleep 1
fi
mkdir -p store && cp stubs/barbershopupdater store/
cd store && LANG=en_GB.UTF-8 MONO_IOMAP=all exec mono "$top/src/bin/Debug/BarberShop.exe"
