#!/bin/sh
# Stand-in for an SMTP server's certificate: makes a self-signed certificate for "localhost", has Mono trust it for
# this user (cert-sync --user) and writes it with its key as a .pfx that Mono can read (SHA1/3DES), for the SMTP
# stand-in's STARTTLS. Usage: make-cert.sh [pfx path]  (default $PRIROLIO_SMTP_PFX or ~/.prirolio/smtp-localhost.pfx)
set -eu
pfx=${1:-${PRIROLIO_SMTP_PFX:-$HOME/.prirolio/smtp-localhost.pfx}}
dir=$(dirname "$pfx")
mkdir -p "$dir"
pem="${pfx%.pfx}.pem"
key="${pfx%.pfx}.key"
if [ ! -f "$pfx" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=localhost -addext subjectAltName=DNS:localhost \
    -keyout "$key" -out "$pem" 2>/dev/null
  openssl pkcs12 -export -in "$pem" -inkey "$key" -out "$pfx" -passout pass: \
    -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
fi
cert-sync --quiet --user "$pem"
echo "$pfx"
