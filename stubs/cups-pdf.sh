#!/usr/bin/env bash
# Stand-in for the store's receipt printer, which is a device: a local CUPS server whose default
# printer is Debian's cups-pdf queue, so each job that Print Receipt sends lands as a PDF file in
# ~/PDF of the user who printed. Needs the packages cups and printer-driver-cups-pdf; run as root.
set -eu
if ! lpstat -r 2>/dev/null | grep -q 'scheduler is running'; then
  cupsd
  for _ in $(seq 50); do
    lpstat -r 2>/dev/null | grep -q 'scheduler is running' && break
    sleep 0.2
  done
fi
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
lpstat -d
