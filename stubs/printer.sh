#!/bin/sh
# Stand-in printer: CUPS with cups-pdf, a queue named PDF made the default printer.
# Each printout lands as a PDF in $HOME/PDF. Starts cupsd when it isn't running.
pgrep -x cupsd >/dev/null || cupsd
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null
