#!/usr/bin/env bash
# Stand-in for the restaurant's receipt printer: Debian's CUPS (cupsd) with a PDF printer
# (printer-driver-cups-pdf) named PDF as the default, so each job the program prints
# (PrintDocument, through libcups) comes out as a PDF in ${EVREVO_RUN:-/tmp/evrevo-run}/pdf,
# named job_<n>-<title>.pdf. Idempotent: cupsd and the printer are set up only when missing.
set -e
pdf=${EVREVO_RUN:-/tmp/evrevo-run}/pdf
mkdir -p "$pdf"
conf=/etc/cups/cups-pdf.conf
if ! grep -qx "Out $pdf" "$conf" || ! grep -qx "Label 1" "$conf"; then
  sed -i -e "s|^#\?Out .*|Out $pdf|" -e "s|^#\?Label .*|Label 1|" "$conf"
fi
if ! lpstat -r >/dev/null 2>&1 || lpstat -r | grep -q "not running"; then
  cupsd 9>&-
  for i in $(seq 1 40); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.25; done
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
  lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
fi
[ "$(lpstat -d 2>/dev/null)" = "system default destination: PDF" ] || lpadmin -d PDF
