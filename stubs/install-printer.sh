#!/bin/sh
# Stand-in for the user's printer (PrintDocument jobs, the print button of the print preview): Debian's CUPS
# with the PDF printer of printer-driver-cups-pdf as the default queue "PDF". Mono's System.Drawing finds it
# through libcups; Mono's print preview needs a valid printer too. The pages land as PDF files in
# ~/PDF of the printing user (cups-pdf.conf "Out ${HOME}/PDF"). Run as root; starts cupsd when it is not running.
set -e
if ! dpkg -s cups printer-driver-cups-pdf >/dev/null 2>&1; then
    export DEBIAN_FRONTEND=noninteractive
    apt-get update -qq
    apt-get install -y -qq --no-install-recommends cups printer-driver-cups-pdf >/dev/null
fi
Laeuft() { lpstat -r 2>/dev/null | grep -q "is running"; }
Laeuft || cupsd
for i in 1 2 3 4 5 6 7 8 9 10; do Laeuft && break; sleep 0.5; done
lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF
