#!/usr/bin/env bash
# Stand-in for a printer: Mono's print preview draws nothing without an installed printer, so this makes
# the CUPS PDF queue the default printer (Debian's cups and printer-driver-cups-pdf; needs root).
lpstat -d 2>/dev/null | grep -q "^system default destination:" && exit 0
pgrep -x cupsd > /dev/null || cupsd
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.1; done
lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E 2> /dev/null
lpadmin -d PDF
