#!/usr/bin/env bash
# Starts the test servers on 127.0.0.1 (Dovecot: IMAP 143, IMAPS 993, POP3 110; dnsmasq: DNS on 5354),
# then builds and runs the tests under Xvfb.
set -eu
cd "$(dirname "$0")"
servers=/tmp/eam-servers
mkdir -p $servers/mail
chmod 1777 $servers/mail
cp servers/passwd $servers/passwd
[ -f $servers/cert.pem ] || openssl req -x509 -newkey rsa:2048 -nodes -days 30 -subj /CN=localhost \
  -keyout $servers/key.pem -out $servers/cert.pem 2>/dev/null
dovecot -c servers/dovecot.conf stop 2>/dev/null || true
[ -f $servers/dnsmasq.pid ] && kill "$(cat $servers/dnsmasq.pid)" 2>/dev/null || true
sleep 1
dovecot -c servers/dovecot.conf </dev/null &>/dev/null
dnsmasq --conf-file=servers/dnsmasq.conf </dev/null &>/dev/null
export CHILKAT_DNS_SERVER=127.0.0.1:5354
xvfb-run -a dotnet test ExtractAnyMailUltimate.Tests "$@"
