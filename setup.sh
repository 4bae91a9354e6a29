#!/usr/bin/env bash
# Installs, once, what a fresh machine lacks to build, run and test both programs: Mono,
# Xvfb, iputils-ping (behind the ping stand-in), and CUPS with a default PDF printer.
set -euo pipefail
pkgs="mono-complete xvfb xauth iputils-ping iproute2 cups printer-driver-cups-pdf"
if ! dpkg -s $pkgs >/dev/null 2>&1; then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q $pkgs
fi
bash "$(dirname "$0")/stubs/start-cups.sh"
lpstat -v PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF
