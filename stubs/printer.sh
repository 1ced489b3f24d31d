#!/bin/bash
# Stand-in for a printer: CUPS with its PDF printer (Debian's cups and printer-driver-cups-pdf).
# Starts cupsd and makes the queue PDF the default printer; a printed page lands as a PDF
# file in $HOME/PDF.
set -e
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.2; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
