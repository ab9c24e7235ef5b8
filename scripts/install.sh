#!/usr/bin/env bash
# Installs what a new Debian machine lacks to build, test and start the program (idempotent).
set -e
pkgs="mono-runtime libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil libmono-system-data-datasetextensions4.0-cil libmono-sqlite4.0-cil libmono-i18n-west4.0-cil libmono-system-runtime4.0-cil libmono-system-xml4.0-cil libgdiplus xvfb x11-apps fonts-dejavu-core cups printer-driver-cups-pdf poppler-utils sqlite3"
missing=""
for p in $pkgs; do dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"; done
if [ -n "$missing" ]; then
  export DEBIAN_FRONTEND=noninteractive
  apt-get update -q
  apt-get install -y -q --no-install-recommends $missing
fi
