#!/bin/sh
# Points the vendor's FTP host names, and the host the start pings, at this machine.
for h in ftp.pos-vendor.example ftp.vendor.example ftp.posvendor.example ftp.salesdata.example www.google.com; do
    grep -q "^127.0.0.1 $h\$" /etc/hosts || echo "127.0.0.1 $h" >> /etc/hosts
done
