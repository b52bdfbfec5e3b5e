#!/bin/bash
# Stand-in for a printer: Debian's CUPS with a PDF queue (printed pages go to ~/PDF), so that
# Print on ResultsForm and DrawingSummary opens a preview under Mono. Installs, starts, adds queue.
set -e
for p in cups printer-driver-cups-pdf; do
    dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"
done
if [ -n "$missing" ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y $missing
fi
# A package's postinst may still be restarting CUPS: (re)start it until the queue is added.
for i in $(seq 30); do
    pgrep -x cupsd >/dev/null || cupsd
    lpstat -r >/dev/null 2>&1 && lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null && break
    sleep 1
done
lpadmin -d PDF
