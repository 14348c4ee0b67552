#!/bin/bash
# Stand-in for a printer: starts CUPS (cupsd) and makes a default queue "PDF" (cups-pdf) when missing. Safe to run again.
# Needs root and the apt packages cups, printer-driver-cups-pdf. Printed pages land as PDF files in ~/PDF.
set -e
lpstat -r 2>/dev/null | grep -q "is running" || { mkdir -p /run/cups; cupsd; }
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.1; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpstat -d 2>/dev/null | grep -q ": PDF$" || lpadmin -d PDF
