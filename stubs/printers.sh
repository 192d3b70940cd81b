#!/bin/bash
# Stand-in for the shop's printers: starts CUPS and adds cups-pdf printers under the names the
# settings default to (My.Settings.PrinterName, PrinterCookName, PrinterBarCodeName: SRP-350).
# Each job becomes a PDF in ~/PDF (the Out setting of /etc/cups/cups-pdf.conf). Safe to run again.
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 100); do lpstat -r 2>/dev/null | grep -q "scheduler is running" && break; sleep 0.2; done
for name in SRP-350; do
    lpstat -p "$name" >/dev/null 2>&1 || lpadmin -p "$name" -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
done
