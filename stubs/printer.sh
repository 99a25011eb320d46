#!/bin/sh
# Stands in for a printer, a device these machines lack: starts the CUPS scheduler (Debian's
# cups) and adds a PDF queue named PDF (Debian's printer-driver-cups-pdf) as the default printer,
# so File > Print has somewhere to print. Each job becomes a PDF in the submitting user's ~/PDF
# (for root, /root/PDF). Run as root; running it again is harmless.
set -e
pgrep -x cupsd >/dev/null || cupsd
i=0
until lpstat -r 2>/dev/null | grep -q "scheduler is running"; do
    i=$((i + 1)); [ "$i" -le 50 ] || { echo "cupsd did not start" >&2; exit 1; }
    sleep 0.2
done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF
lpstat -d -p PDF
