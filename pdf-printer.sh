#!/usr/bin/env bash
# Starts CUPS and makes a default PDF printer (cups-pdf) when none is there. Printed pages land as
# PDF files in $HOME/PDF.
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.1; done
if ! lpstat -d 2>/dev/null | grep -q "default destination:"; then
  lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
  lpadmin -d PDF
fi
