#!/usr/bin/env bash
# Stand-in for a printer: installs CUPS with its PDF printer (Debian's cups and
# printer-driver-cups-pdf), starts cupsd and makes a PDF queue the default printer. What the
# program prints lands as a PDF in ~/PDF. Run as root, before the program or the tests.
set -eu
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update -q >/dev/null
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q cups printer-driver-cups-pdf >/dev/null
fi
pgrep -x cupsd >/dev/null || cupsd
for _ in $(seq 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd -E
lpadmin -d PDF
