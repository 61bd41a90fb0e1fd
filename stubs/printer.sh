#!/bin/sh
# Stand-in for a printer (a device, not rebuilt): starts CUPS when it isn't running and adds a
# cups-pdf queue, PDF, as the default printer. Every job printed to it is written as a PDF file
# into the PDF folder of the printing user's home (for root: /root/PDF).
# Needs Debian's packages cups and printer-driver-cups-pdf.
set -e
running() { lpstat -r 2>/dev/null | grep -q "is running"; }
running || /usr/sbin/cupsd
for i in $(seq 50); do running && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
