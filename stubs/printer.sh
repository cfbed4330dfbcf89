#!/usr/bin/env bash
# Printer stand-in: Debian's CUPS with the cups-pdf virtual printer as the default printer, so that
# each page the program prints lands as a PDF in cups-pdf's output folder (~/PDF). Run as root.
set -e
lpstat -r 2>/dev/null | grep -q "is running" || cupsd
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
