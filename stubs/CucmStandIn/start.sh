#!/usr/bin/env bash
# Starts the CUCM stand-in (Program.vb) in the background: makes a local CA and a server
# certificate for 127.0.0.1, trusts the CA for the machine and for Mono, builds the stand-in and
# waits until it answers on 127.0.0.1:8443. The certificates go to $STANDIN_CERTS, the build, log
# and pid to $STANDIN_STATE (both /tmp/cucm-standin).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
state=${STANDIN_STATE:-/tmp/cucm-standin}
certs=${STANDIN_CERTS:-/tmp/cucm-standin}
SUDO=""; [ "$(id -u)" = 0 ] || SUDO=sudo
mkdir -p "$state" "$certs"
cd "$certs"
if [ ! -f server.pfx ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=CUCM stand-in CA" -keyout ca.key -out ca.crt 2>/dev/null
  openssl req -newkey rsa:2048 -nodes -subj "/CN=127.0.0.1" -keyout server.key -out server.csr 2>/dev/null
  printf 'subjectAltName=DNS:127.0.0.1,DNS:localhost,IP:127.0.0.1\n' > san.ext
  openssl x509 -req -in server.csr -CA ca.crt -CAkey ca.key -CAcreateserial -days 3650 -extfile san.ext -out server.crt 2>/dev/null
  openssl pkcs12 -export -in server.crt -inkey server.key -out server.pfx -passout pass:standin \
    -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1
fi
if ! cmp -s ca.crt /usr/local/share/ca-certificates/cucm-standin.crt; then
  $SUDO cp ca.crt /usr/local/share/ca-certificates/cucm-standin.crt
  $SUDO update-ca-certificates >/dev/null
  $SUDO cert-sync /etc/ssl/certs/ca-certificates.crt >/dev/null
fi
cd "$state"
dotnet build "$here/CucmStandIn.vbproj" -nologo -v q -o "$state/bin" >/dev/null
[ -f pid ] && kill "$(cat pid)" 2>/dev/null || true
nohup mono "$state/bin/CucmStandIn.exe" "$here/cucm.sql" "$certs/server.pfx" > standin.log 2>&1 &
echo $! > pid
for _ in $(seq 1 100); do
  (exec 3<>/dev/tcp/127.0.0.1/8443) 2>/dev/null && exit 0
  sleep 0.2
done
cat standin.log
exit 1
