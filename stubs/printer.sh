#!/bin/sh
# Printer stand-in: starts Debian's CUPS with a cups-pdf queue, "PDF", as the default printer, so that
# the print preview has a printer to lay its page out on. Nothing is printed on paper.
pgrep -x cupsd >/dev/null || cupsd
for i in 1 2 3 4 5 6 7 8 9 10; do lpstat -r >/dev/null 2>&1 && break; sleep 1; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
