#!/bin/sh
# Stand-in for a real printer: starts the CUPS server with the cups-pdf virtual printer "PDF"
# as the default printer (Debian's cups and printer-driver-cups-pdf). Running it again does no harm.
set -e
running() { lpstat -r 2>/dev/null | grep -qx "scheduler is running"; }
running || cupsd
for i in 1 2 3 4 5 6 7 8 9 10; do running && break; sleep 1; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
