#!/bin/sh
# Sets up the printer (CUPS with the cups-pdf queue, the default destination), makes the mail
# server's certificate that Mono trusts (in /var/lib/qr-standin) and, given a built
# QRcode.exe.config, points the program's settings UpdateServer, GeocodeServer and MailServer in it
# at the stand-in servers on this machine. Needs root.
set -e
cert=/var/lib/qr-standin
if [ ! -f "$cert/mail.pfx" ] || [ ! -f /usr/local/share/ca-certificates/qr-standin-ca.crt ]; then
  mkdir -p "$cert"
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=QR stand-in CA" \
    -keyout "$cert/ca.key" -out "$cert/ca.crt" 2>/dev/null
  openssl req -newkey rsa:2048 -nodes -subj "/CN=localhost" -keyout "$cert/mail.key" -out "$cert/mail.csr" 2>/dev/null
  printf "subjectAltName=DNS:localhost\nextendedKeyUsage=serverAuth\n" > "$cert/ext.cnf"
  openssl x509 -req -in "$cert/mail.csr" -CA "$cert/ca.crt" -CAkey "$cert/ca.key" -CAcreateserial \
    -days 3650 -extfile "$cert/ext.cnf" -out "$cert/mail.crt" 2>/dev/null
  openssl pkcs12 -export -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1 \
    -in "$cert/mail.crt" -inkey "$cert/mail.key" -out "$cert/mail.pfx" -passout pass:standin
  cp "$cert/ca.crt" /usr/local/share/ca-certificates/qr-standin-ca.crt
  update-ca-certificates >/dev/null 2>&1
  cert-sync --quiet /etc/ssl/certs/ca-certificates.crt >/dev/null 2>&1 || true
fi
pgrep -x cupsd >/dev/null || cupsd
lpstat -v PDF >/dev/null 2>&1 || { lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E && lpadmin -d PDF; } 2>/dev/null
if [ -n "${1:-}" ]; then
  sed -i -e 's#https://updates.example/#http://127.0.0.1/#' -e 's#http://maps.google.com/maps/api/#http://127.0.0.1/maps/api/#' \
    -e 's#>mail.mailservice.example<#>localhost<#' "$1"
fi
