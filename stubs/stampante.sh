#!/bin/sh
# Stand-in for the printer (a device): starts CUPS and makes Debian's cups-pdf the default
# printer, so that print and preview work. Prints land as PDF files in $STAMPE (/tmp/stampe).
out=${STAMPE:-/tmp/stampe}
mkdir -p "$out" && chmod 1777 "$out"
sed -i "s|^Out .*|Out $out|;s|^#\?AnonDirName .*|AnonDirName $out|" /etc/cups/cups-pdf.conf
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
# Made once: making it again while another run prints would drop that run's job.
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF
