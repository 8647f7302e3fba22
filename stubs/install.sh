#!/bin/bash
# Host setup for H0509YS on Debian (run as root): Mono, Xvfb, PostgreSQL, CUPS with the cups-pdf
# virtual printer "PDF" (the terminal settings name it; its PDF files land in ~/PDF), the Japanese
# fonts of stubs/fonts.conf and poppler's PDF tools. Starts CUPS and adds the printer when missing.
set -e
need=0
for c in mono xvfb-run psql pg_ctlcluster cupsd lpadmin pdftoppm; do
  command -v "$c" >/dev/null 2>&1 || need=1
done
[ -d /usr/share/fonts/truetype/vlgothic ] && [ -d /usr/share/ppd/cups-pdf ] || need=1
if [ "$need" = 1 ]; then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q mono-complete xvfb xauth postgresql cups \
    printer-driver-cups-pdf poppler-utils fonts-ipafont-gothic fonts-vlgothic
fi
lpstat -r 2>/dev/null | grep -q "is running" || { cupsd; sleep 2; }
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
echo "host ready"
