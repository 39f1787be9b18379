#!/bin/bash
# Stand-in setup for the local replacement of the two SOAP services (stubs/FatturaPaServer).
# Run as root; safe to run again. Installs the Debian packages the build and tests need, makes a
# local CA and a localhost certificate, trusts the CA and gives the certificate to Mono's
# HttpListener for the port (default 8443). No key or certificate is kept in the repository.
set -e
PORT=${1:-8443}
PKGS="mono-devel ca-certificates-mono libmono-system-servicemodel4.0a-cil libmono-system-windows-forms4.0-cil xvfb openssl"
missing=""
for p in $PKGS; do dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"; done
if [ -n "$missing" ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends $missing
fi

DIR=/var/lib/fatturapa-stub
mkdir -p "$DIR"
cd "$DIR"
if [ ! -f ca.pem ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=FatturaPa stub local CA" \
    -keyout ca.key -out ca.pem
fi
if [ ! -f localhost.pem ]; then
  openssl req -newkey rsa:2048 -nodes -subj "/CN=localhost" -keyout localhost.key -out localhost.csr
  printf 'subjectAltName=DNS:localhost,IP:127.0.0.1\nextendedKeyUsage=serverAuth\nbasicConstraints=CA:FALSE\n' > localhost.ext
  openssl x509 -req -in localhost.csr -CA ca.pem -CAkey ca.key -CAcreateserial -days 825 \
    -extfile localhost.ext -out localhost.pem
  openssl x509 -in localhost.pem -outform DER -out localhost.cer
  openssl rsa -in localhost.key -outform PVK -pvk-none -out localhost.pvk
fi
if ! cmp -s ca.pem /usr/local/share/ca-certificates/fatturapa-stub-ca.crt; then
  cp ca.pem /usr/local/share/ca-certificates/fatturapa-stub-ca.crt
  update-ca-certificates
fi
mkdir -p ~/.config/.mono/httplistener
if ! cmp -s localhost.cer ~/.config/.mono/httplistener/$PORT.cer; then
  rm -f ~/.config/.mono/httplistener/$PORT.cer ~/.config/.mono/httplistener/$PORT.pvk
  httpcfg -add -port "$PORT" -cert localhost.cer -pvk localhost.pvk
fi
