#!/usr/bin/env bash
# Stands in for the NorleTra Central server's real certificate: makes (once) a self-signed certificate
# for localhost, gives it to Mono's HttpListener for https on PORT, and makes this machine trust it.
# Usage: bash make-certificate.sh PORT      (idempotent; needs root, or sudo, for the trust store)
set -euo pipefail
port="${1:?usage: make-certificate.sh PORT}"
listener="$HOME/.config/.mono/httplistener"
trusted="/usr/local/share/ca-certificates/norletra-localhost-$port.crt"
btls="/usr/share/.mono/new-certs/Trust"
sudo=""; [ "$(id -u)" = 0 ] || sudo=sudo

command -v cert-sync certmgr openssl >/dev/null ||
  { echo "make-certificate.sh: needs openssl, cert-sync (ca-certificates-mono) and certmgr (mono-devel)" >&2; exit 1; }

mkdir -p "$listener"
if [ ! -f "$listener/$port.cer" ] || [ ! -f "$listener/$port.pvk" ]; then
  work="$(mktemp -d)"
  trap 'rm -rf "$work"' EXIT
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=localhost" \
    -addext "subjectAltName=DNS:localhost" -keyout "$work/key.pem" -out "$work/cert.pem" 2>/dev/null
  openssl x509 -in "$work/cert.pem" -outform DER -out "$listener/$port.cer"
  openssl rsa -in "$work/key.pem" -outform PVK -pvk-none -out "$listener/$port.pvk" 2>/dev/null
  echo "made a certificate for localhost: $listener/$port.cer and $port.pvk"
fi
pem="$(openssl x509 -inform DER -in "$listener/$port.cer")"

# The name Mono's certmgr gives a stored certificate: the SHA-256 of its to-be-signed part.
mono_hash() { openssl x509 -outform DER | openssl asn1parse -inform DER -strparse 4 -noout -out /dev/stdout | sha256sum | cut -c1-64 | tr a-f A-F; }
# Mono keeps two stores: the legacy one (certmgr) and BTLS's, one file per subject hash.
mono_trusts() {
  certmgr -list -c -m Trust 2>/dev/null | grep "$(echo "$pem" | mono_hash)" >/dev/null &&
    grep -qF "$(echo "$pem" | sed -n 2p)" "$btls/$(echo "$pem" | openssl x509 -noout -subject_hash).0" 2>/dev/null
}

# Trust exactly the certificate the listener serves; update-ca-certificates runs cert-sync for Mono.
if [ ! -f "$trusted" ] || [ "$(cat "$trusted")" != "$pem" ] || ! mono_trusts; then
  if [ -f "$trusted" ] && [ "$(cat "$trusted")" != "$pem" ]; then
    # A replaced certificate: cert-sync never drops it from the legacy store, and in the BTLS store it
    # shares the new one's file name, so it leaves first (else Mono's check fails on it).
    $sudo certmgr -del -c -m Trust "$(mono_hash < "$trusted")" >/dev/null || true
    $sudo rm -f "$trusted"
    $sudo update-ca-certificates >/dev/null 2>&1
  fi
  echo "$pem" | $sudo tee "$trusted" >/dev/null
  $sudo update-ca-certificates >/dev/null 2>&1
  mono_trusts || { echo "make-certificate.sh: Mono does not trust $trusted" >&2; exit 1; }
  echo "the machine and Mono now trust $trusted"
fi
