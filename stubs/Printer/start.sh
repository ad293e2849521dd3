#!/usr/bin/env bash
# Printer stand-in: a printer is a device, so CUPS with a cups-pdf queue named PDF (the default
# printer) takes the program's print jobs and writes each one as a PDF file into the job owner's
# ~/PDF (/root/PDF for root). Needs the Debian packages cups and printer-driver-cups-pdf.
command -v cupsd >/dev/null 2>&1 || [ -x /usr/sbin/cupsd ] || { echo "CUPS is not installed; printing is off" >&2; exit 0; }
pgrep -x cupsd >/dev/null || /usr/sbin/cupsd
for i in $(seq 1 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF
