#!/usr/bin/env bash
# Sets up the printer Mono prints through (idempotent): starts cupsd when it is not running and,
# where no printer is installed, adds the CUPS-PDF queue "PDF" as the default, so that a print
# lands as a PDF in ~/PDF.
lpstat -r 2>/dev/null | grep -q "is running" || cupsd || exit 1
for _ in $(seq 1 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
if ! lpstat -v 2>/dev/null | grep -q .; then
  lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd && lpadmin -d PDF
fi
