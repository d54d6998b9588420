#!/usr/bin/env bash
# Stand-in for the maker's update server (not to be had): serves site/ over HTTPS and ftp/ over
# FTP on this machine for the addresses the program names. updates.example is resolved to
# 127.0.0.1, the certificate is made here and given to Mono's trust store. Needs root (hosts file,
# ports 443 and 21), openssl and Debian's python3-pyftpdlib. The served copies are in run/, so a
# check can change what is offered and read the counted downloads there.
set -e
cd "$(dirname "$0")"
[ -f run/pids ] && kill $(cat run/pids) 2>/dev/null || true
rm -rf run && mkdir run && cp -r site ftp run/

grep -q ' updates.example$' /etc/hosts || echo '127.0.0.1 updates.example' >> /etc/hosts
openssl req -x509 -newkey rsa:2048 -nodes -days 30 -subj /CN=updates.example \
  -addext subjectAltName=DNS:updates.example -keyout run/key.pem -out run/cert.pem 2>/dev/null
# Twice: replacing an older certificate of the same name, the first pass can drop the new one too.
cert-sync --user run/cert.pem >/dev/null && cert-sync --user run/cert.pem >/dev/null

(cd run/site && exec openssl s_server -quiet -WWW -accept 127.0.0.1:443 -cert ../cert.pem -key ../key.pem) >run/https.log 2>&1 &
echo $! >run/pids
/usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -w -d run/ftp -u YOUR-FTP-USERNAME -P YOUR-FTP-PASSWORD >run/ftp.log 2>&1 &
echo $! >>run/pids

for port in 443 21; do
  for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.1; done
done
echo "update server: https://updates.example and ftp://updates.example (127.0.0.1)"
