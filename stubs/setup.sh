#!/usr/bin/env bash
# Sets this machine up for the stand-ins of stubs/ (see README.md, "Stand-ins"): points the host
# names the program fetches from (and smtp.gmail.com) at 127.0.0.1 in /etc/hosts, makes a local CA
# and a certificate for those names with openssl, trusts the CA (system and Mono store) and builds
# the stand-in server stubs/Server. Needs root. Running it again does no harm.
set -euo pipefail
cd "$(dirname "$0")"
HOSTS=(content.example media.example files.example downloads.example news.example newslists.example
  updates.example lists.example files.vendor.example files.photoboard.example files.mediastudio.example
  files.vendor-site.example downloads.photo-vendor.example smtp.gmail.com)

need=()
command -v openssl >/dev/null 2>&1 || need+=(openssl)
command -v update-ca-certificates >/dev/null 2>&1 || need+=(ca-certificates)
command -v cert-sync >/dev/null 2>&1 || need+=(ca-certificates-mono)
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}"
fi

for h in "${HOSTS[@]}"; do
  grep -qE "^127\.0\.0\.1[[:space:]]+${h//./\\.}([[:space:]]|$)" /etc/hosts || echo "127.0.0.1 $h" >> /etc/hosts
done

mkdir -p certs logs mail
if [ ! -f certs/ca.crt ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=DordaRix stand-in CA" \
    -keyout certs/ca.key -out certs/ca.crt 2>/dev/null
  rm -f certs/server.pfx
fi
if [ ! -f certs/server.pfx ]; then
  san=$(printf 'DNS:%s,' "${HOSTS[@]}")
  printf 'subjectAltName=%s\nbasicConstraints=CA:FALSE\nkeyUsage=digitalSignature,keyEncipherment\nextendedKeyUsage=serverAuth\n' \
    "${san%,}" > certs/server.ext
  openssl req -newkey rsa:2048 -nodes -subj "/CN=content.example" -keyout certs/server.key -out certs/server.csr 2>/dev/null
  openssl x509 -req -in certs/server.csr -CA certs/ca.crt -CAkey certs/ca.key -CAcreateserial -days 3650 \
    -extfile certs/server.ext -out certs/server.crt 2>/dev/null
  # Mono reads PKCS#12 made with the older SHA1/3DES scheme.
  openssl pkcs12 -export -in certs/server.crt -inkey certs/server.key -passout pass: \
    -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1 -out certs/server.pfx
fi

if ! cmp -s certs/ca.crt /usr/local/share/ca-certificates/dordarix-stubs-ca.crt; then
  cp certs/ca.crt /usr/local/share/ca-certificates/dordarix-stubs-ca.crt
  update-ca-certificates >/dev/null 2>&1
fi
cert-sync --quiet /etc/ssl/certs/ca-certificates.crt >/dev/null

dotnet build Server/Server.vbproj -nologo -v q
