#!/bin/sh
# Points the program's outside host names at this machine, makes a certificate for the update
# server that Mono trusts (in /var/lib/qr-standin, shared by every checkout) and sets up the printer.
# Needs root; run before the stand-in servers start.
set -e
grep -q "updates.example" /etc/hosts || echo "127.0.0.1 updates.example maps.google.com mail.mailservice.example" >> /etc/hosts
cert=/var/lib/qr-standin
if [ ! -f "$cert/server.pfx" ] || [ ! -f /usr/local/share/ca-certificates/qr-standin-ca.crt ]; then
  mkdir -p "$cert"
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=QR stand-in CA" \
    -keyout "$cert/ca.key" -out "$cert/ca.crt" 2>/dev/null
  openssl req -newkey rsa:2048 -nodes -subj "/CN=updates.example" -keyout "$cert/server.key" -out "$cert/server.csr" 2>/dev/null
  printf "subjectAltName=DNS:updates.example\nextendedKeyUsage=serverAuth\n" > "$cert/ext.cnf"
  openssl x509 -req -in "$cert/server.csr" -CA "$cert/ca.crt" -CAkey "$cert/ca.key" -CAcreateserial \
    -days 3650 -extfile "$cert/ext.cnf" -out "$cert/server.crt" 2>/dev/null
  openssl pkcs12 -export -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1 \
    -in "$cert/server.crt" -inkey "$cert/server.key" -out "$cert/server.pfx" -passout pass:standin
  cp "$cert/ca.crt" /usr/local/share/ca-certificates/qr-standin-ca.crt
  update-ca-certificates >/dev/null 2>&1
  cert-sync --quiet /etc/ssl/certs/ca-certificates.crt >/dev/null 2>&1 || true
fi
# The printer: CUPS with the cups-pdf queue, the default destination.
pgrep -x cupsd >/dev/null || cupsd
lpstat -v PDF >/dev/null 2>&1 || { lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E && lpadmin -d PDF; } 2>/dev/null
