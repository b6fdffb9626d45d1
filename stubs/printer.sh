#!/bin/bash
# The printer for File > Print and Page Setup: CUPS from Debian's packages with a cups-pdf printer
# named PDF as the default printer. Installs what is missing, starts cupsd (it listens on localhost
# only) and adds the printer. Idempotent. A print job becomes a PDF file in ~/PDF of the user who
# printed (root: /root/PDF), as /etc/cups/cups-pdf.conf says ("Out ${HOME}/PDF").
set -e
if ! command -v cupsd >/dev/null || [ ! -f /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd ]; then
    apt-get install -y --no-install-recommends cups printer-driver-cups-pdf >/dev/null
fi
if ! lpstat -r 2>/dev/null | grep -q 'is running'; then
    cupsd
    for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q 'is running' && break; sleep 0.2; done
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
    lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E
fi
lpadmin -d PDF
lpstat -d
