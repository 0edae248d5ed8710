#!/bin/sh
# Stand-in printer: CUPS with cups-pdf, a queue named PDF made the default printer.
# Each printout lands as a PDF in $HOME/PDF. Starts cupsd when it isn't running.
pgrep -x cupsd >/dev/null || cupsd
for wait in 1 2 3 4 5 6 7 8 9 10; do lpstat -r | grep -q "is running" && break; sleep 1; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null
