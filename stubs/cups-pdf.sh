#!/usr/bin/env bash
# Stand-in for the printer: starts CUPS (cupsd) if it isn't running and makes a queue "PDF" of
# printer-driver-cups-pdf the default printer, so that printing writes a PDF file (CUPS-PDF's
# output folder, e.g. ~/PDF or /var/spool/cups-pdf/ANONYMOUS). Needs Debian's cups and
# printer-driver-cups-pdf.
set -e
lpstat -r 2>/dev/null | grep -q "scheduler is running" || cupsd
for i in $(seq 40); do lpstat -r 2>/dev/null | grep -q "scheduler is running" && break; sleep 0.25; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
