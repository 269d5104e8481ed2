#!/usr/bin/env bash
# Starts CUPS and makes a default PDF printer (cups-pdf) when none is there. Printed pages land as
# PDF files in $HOME/PDF.
# Mono draws a printed page in points where the program counts hundredths of an inch, so its A4
# layout comes out 1.39 times larger; the printer's default paper is therefore ANSI C (17 x 22 in,
# under the name Mono knows it by, CSheet), on which every page of the program lands whole.
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r >/dev/null 2>&1 && break; sleep 0.1; done
if ! lpstat -d 2>/dev/null | grep -q "default destination:"; then
  ppd=$(mktemp)
  sed -e 's/AnsiC\//CSheet\//' -e 's/^\(\*Default[A-Za-z]*\): A4$/\1: CSheet/' \
    /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd > "$ppd"
  lpadmin -p PDF -v cups-pdf:/ -E -P "$ppd" 2>/dev/null
  lpadmin -d PDF
  rm -f "$ppd"
fi
