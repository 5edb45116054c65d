#!/usr/bin/env bash
# Starts the invoice channel stand-in (Program.vb), a stand-in for the invoice channel web
# service written for this project's tests and manual runs. Run it AS ROOT: it
#   - makes a self-signed certificate (cert.pem/key.pem, for fatturapa.ifin.it and
#     invoice-test.demoifin.it) when missing, and trusts it for Mono (cert-sync --user),
#   - points both host names at 127.0.0.1 in /etc/hosts (only once),
#   - builds the server with dotnet and runs it in the foreground on 127.0.0.1:443
#     (the caller backgrounds it: stubs/InvoiceChannel/start.sh > /tmp/ic.log 2>&1 &).
# Pushed invoices are kept in $IC_STORE (default /tmp/invoicechannel-store), emptied at start.
set -euo pipefail
cd "$(dirname "$0")"
[ "$(id -u)" = 0 ] || { echo "start.sh: run as root (binds port 443, writes /etc/hosts)" >&2; exit 1; }

hosts="fatturapa.ifin.it invoice-test.demoifin.it"
if [ ! -s cert.pem ] || [ ! -s key.pem ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -keyout key.pem -out cert.pem \
    -subj "/CN=fatturapa.ifin.it" \
    -addext "subjectAltName=DNS:fatturapa.ifin.it,DNS:invoice-test.demoifin.it" 2>/dev/null
fi
# Mono would keep a certificate made earlier for the same names (another clone's) instead of this
# one: in its legacy store by key id, in its BTLS store under the subject's hash.
for f in ~/.config/.mono/certs/Trust/*.cer; do
  openssl x509 -inform DER -in "$f" -noout -subject 2>/dev/null | grep -q "CN *= *fatturapa.ifin.it" && rm -f "$f"
done
rm -f ~/.config/.mono/new-certs/Trust/"$(openssl x509 -in cert.pem -noout -subject_hash)".0
cert-sync --user cert.pem >/dev/null

for h in $hosts; do
  grep -qE "^127\.0\.0\.1[[:space:]]+([^#]*[[:space:]])?${h//./\\.}([[:space:]]|$)" /etc/hosts \
    || echo "127.0.0.1 $h" >> /etc/hosts
done

export DOTNET_NOLOGO=1 DOTNET_CLI_TELEMETRY_OPTOUT=1
dotnet build InvoiceChannel.vbproj -c Release -nologo -v q
export IC_DATA="${IC_DATA:-$PWD/data}" IC_CERT="$PWD/cert.pem" IC_KEY="$PWD/key.pem"
exec dotnet bin/Release/net10.0/InvoiceChannel.dll
