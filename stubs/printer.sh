#!/usr/bin/env bash
# Printer stand-in: the program prints through Mono to the system's default printer, a device that
# these machines lack. This installs CUPS with the cups-pdf driver, starts cupsd and makes a printer
# "PDF" the default; what the program prints lands as a PDF file in $HOME/PDF.
set -e
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q cups printer-driver-cups-pdf poppler-utils
fi
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF
