#!/usr/bin/env bash
# Starts the stand-in SMTP server (serveur_smtp.py) in the foreground: makes once a self-signed
# certificate for localhost, has Mono trust it (cert-sync --user), then runs the server.
# Usage: stubs/serveur-smtp.sh PORT MAILDIR
set -euo pipefail
ici=$(cd "$(dirname "$0")" && pwd)
certs=${XDG_CACHE_HOME:-$HOME/.cache}/quiz-smtp
mkdir -p "$certs"
if [ ! -f "$certs/cert.pem" ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=localhost \
    -addext "subjectAltName=DNS:localhost,IP:127.0.0.1" \
    -keyout "$certs/key.pem" -out "$certs/cert.pem" 2>/dev/null
fi
cert-sync --user "$certs/cert.pem" >/dev/null
exec /usr/bin/python3 "$ici/serveur_smtp.py" "$1" "$2" "$certs/cert.pem" "$certs/key.pem"
