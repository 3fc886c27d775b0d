#!/usr/bin/env bash
# Stand-in for a Windows printer: Mono prints and previews only through CUPS, so this starts
# CUPS and makes Debian's cups-pdf printer, named PDF, the default. Printed pages become PDF
# files (cups-pdf writes them to ~/PDF of the user who prints).
set -e
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 1 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
