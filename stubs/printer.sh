#!/usr/bin/env bash
# Stand-in for a printer (a device, not rebuilt here): Debian's CUPS with a CUPS-PDF queue, PDF, as
# the default printer, so that a printed page lands as a PDF file in ~/PDF. It installs and starts
# what is missing and adds the queue, and leaves alone what is already done. Needs root.
set -euo pipefail
if [ ! -x /usr/sbin/cupsd ] || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y cups printer-driver-cups-pdf
fi
if ! lpstat -r | grep -q 'is running'; then
  /usr/sbin/cupsd
  for _ in $(seq 50); do lpstat -r | grep -q 'is running' && break; sleep 0.2; done
fi
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpstat -d | grep -q ': PDF$' || lpadmin -d PDF
