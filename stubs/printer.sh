#!/usr/bin/env bash
# Stand-in for a real printer: Debian's CUPS with its PDF printer, made the default printer, so
# that print preview and Print work under Mono. Printed pages land as PDF files in ~/PDF.
#   stubs/printer.sh           installs cups and printer-driver-cups-pdf when missing, starts cupsd
#                              when no scheduler runs, and prints the PID of the cupsd it started
#                              (nothing when one already ran), so the caller can end it;
#   stubs/printer.sh stop PID  ends that cupsd and waits until the scheduler is gone.
set -e
running() { lpstat -r 2>/dev/null | grep -q "is running"; }
if [ "${1:-}" = stop ]; then
  [ -n "${2:-}" ] || exit 0
  kill "$2"
  for i in $(seq 1 50); do running || break; sleep 0.2; done
  exit 0
fi
if ! command -v cupsd >/dev/null || [ ! -e /usr/lib/cups/backend/cups-pdf ]; then
  apt-get update -qq >&2
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq cups printer-driver-cups-pdf >&2
fi
if ! running; then
  /usr/sbin/cupsd -f >/dev/null 2>&1 &
  echo $!
fi
for i in $(seq 1 50); do running && break; sleep 0.2; done
if ! lpstat -p PDF >/dev/null 2>&1; then
  lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_noopt.ppd -E >&2
fi
lpadmin -d PDF >&2
