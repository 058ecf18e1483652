#!/bin/sh
# Sets up the printer (CUPS with the cups-pdf queue, the default destination) and, given a built
# QRcode.exe.config, points the program's settings UpdateServer, GeocodeServer and MailServer in it
# at the stand-in servers on 127.0.0.1. Needs root.
set -e
pgrep -x cupsd >/dev/null || cupsd
lpstat -v PDF >/dev/null 2>&1 || { lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E && lpadmin -d PDF; } 2>/dev/null
if [ -n "${1:-}" ]; then
  sed -i -e 's#https://updates.example/#http://127.0.0.1/#' -e 's#http://maps.google.com/maps/api/#http://127.0.0.1/maps/api/#' \
    -e 's#>mail.mailservice.example<#>127.0.0.1<#' "$1"
fi
