#!/bin/bash
# Starts smtp4dev, the SMTP host that EmailOptions names, on loopback with STARTTLS and a
# certificate made for localhost, unless it is running already. What it received:
# http://127.0.0.1:5081 (GET /api/messages).
set -e
cd "$(dirname "$0")"
mkdir -p mail
[ -f mail/localhost.crt ] || openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=localhost \
    -addext "subjectAltName=DNS:localhost,IP:127.0.0.1" -keyout mail/localhost.key -out mail/localhost.crt 2>/dev/null
export PATH="$PATH:$HOME/.dotnet/tools"
command -v smtp4dev >/dev/null || dotnet tool install -g Rnwood.Smtp4dev --version 3.15.0 >/dev/null
curl -s -o /dev/null http://127.0.0.1:5081/api/messages && exit 0
setsid smtp4dev --urls=http://127.0.0.1:5081 --smtpport=2525 --imapport=0 --pop3port=0 --db= --hostname=localhost \
    --tlsmode=StartTls --tlscertificate="$PWD/mail/localhost.crt" --tlscertificateprivatekey="$PWD/mail/localhost.key" \
    --nousersettings > mail/smtp4dev.log 2>&1 < /dev/null &
for i in $(seq 90); do curl -s -o /dev/null http://127.0.0.1:5081/api/messages && exit 0; sleep 1; done
exit 1
