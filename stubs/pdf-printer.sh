#!/bin/bash
# Stand-in for a real printer: a CUPS queue that writes each job as a PDF (cups-pdf),
# made the default printer, so that PrintDocument1.Print() under Mono has a printer to use.
# PDFs land in ~/PDF of the user who printed.
set -e
if ! dpkg -s cups printer-driver-cups-pdf >/dev/null 2>&1; then
    apt-get install -y cups printer-driver-cups-pdf
fi
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
