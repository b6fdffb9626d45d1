#!/usr/bin/env bash
# Installs what a fresh Debian machine lacks to build, run and test BRAVONO here (README), and lets
# the stand-in PCs' names resolve to their loopback addresses. Idempotent.
set -e
top=$(cd "$(dirname "$0")/.." && pwd)
packages="mono-devel libmono-system-windows-forms4.0-cil libmono-system-drawing4.0-cil libmono-system-data4.0-cil
  libmono-sqlite4.0-cil libmono-system-configuration4.0-cil xvfb xauth imagemagick make gcc unixodbc odbc-postgresql postgresql
  fp-utils-3.2.2 xchm x11-utils cups printer-driver-cups-pdf poppler-utils"
missing=$(for p in $packages; do dpkg-query -W -f='${Status}' "$p" 2>/dev/null | grep -q 'ok installed' || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update -q
  DEBIAN_FRONTEND=noninteractive apt-get install -y -q --no-install-recommends $missing
fi
while read -r name address; do
  grep -q "[[:space:]]$name\$" /etc/hosts || echo "$address $name" >> /etc/hosts
done < "$top/stubs/network/hosts"
