#!/bin/bash
# Stand-in for the thermal ticket printer: starts CUPS and adds a cups-pdf queue named "Thermal",
# so that what the program prints lands as a PDF file (cups-pdf's output folder, ~/PDF for the
# printing user, as set in /etc/cups/cups-pdf.conf).
set -e
# cups-pdf makes its output folder only at its first job; readers of the folder need it before.
mkdir -p "$HOME/PDF"
pgrep -x cupsd >/dev/null || /usr/sbin/cupsd
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpstat -p Thermal >/dev/null 2>&1 || lpadmin -p Thermal -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
cupsenable Thermal
cupsaccept Thermal
