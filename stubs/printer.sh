#!/bin/bash
# Stand-in virtual printer for print and print preview: Windows Forms under Mono needs an installed
# printer even for a preview. This starts the CUPS daemon if it is not running and adds, once, the
# default printer PDF (cups-pdf), so a print becomes a PDF file. Needs root, cups and
# printer-driver-cups-pdf. Running it again changes nothing.
set -euo pipefail

running() { lpstat -r 2>/dev/null | grep -q 'is running'; }

if ! running; then
    cupsd
    for _ in $(seq 50); do
        running && break
        sleep 0.1
    done
fi

if ! lpstat -p PDF >/dev/null 2>&1; then
    lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
fi
if [ "$(lpstat -d 2>/dev/null)" != "system default destination: PDF" ]; then
    lpadmin -d PDF
fi
