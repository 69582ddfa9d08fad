#!/bin/bash
# Sourced by start.sh and test.sh: the default printer is Debian's CUPS PDF printer ("PDF"),
# which writes each printout as a PDF file into $JALRENOR_PDF (default /var/spool/cups-pdf/jalrenor).
export JALRENOR_PDF=${JALRENOR_PDF:-/var/spool/cups-pdf/jalrenor}
mkdir -p "$JALRENOR_PDF"
sed -i "s|^#\?Out .*|Out $JALRENOR_PDF|" /etc/cups/cups-pdf.conf
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.5; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpoptions -d PDF >/dev/null
