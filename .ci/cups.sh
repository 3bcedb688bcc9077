#!/usr/bin/env bash
# Configure and start CUPS with a cups-pdf queue named PDF (the stand-in printer). Installs nothing;
# safe to run again. Printed jobs land as PDF files in $CUPS_PDF_OUT (default /var/spool/cups-pdf/out).
set -euo pipefail
OUT_DIR=${CUPS_PDF_OUT:-/var/spool/cups-pdf/out}
PRINTER=${CUPS_PRINTER:-PDF}

mkdir -p "$OUT_DIR" /run/cups /var/spool/cups-pdf/ANONYMOUS
chmod 1777 "$OUT_DIR"
CONF=/etc/cups/cups-pdf.conf
# every user's jobs go to the same directory
sed -i -E "s|^#?Out .*|Out $OUT_DIR|; s|^#?AnonDirName .*|AnonDirName $OUT_DIR|" "$CONF"

if ! lpstat -r 2>/dev/null | grep -q "is running"; then
  /usr/sbin/cupsd
  for _ in $(seq 1 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
fi
lpstat -r | grep -q "is running" || { echo "cupsd did not start"; exit 1; }

if ! lpstat -p "$PRINTER" >/dev/null 2>&1; then
  lpadmin -p "$PRINTER" -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
fi
# cups-pdf can't make a PDF of a raw job (the receipt's paper cut): such a job is dropped, and the
# queue goes on with the next one.
lpadmin -p "$PRINTER" -o printer-error-policy=abort-job
cupsenable "$PRINTER"
cupsaccept "$PRINTER"
lpadmin -d "$PRINTER"
echo "printer $PRINTER ready; PDFs in $OUT_DIR"
