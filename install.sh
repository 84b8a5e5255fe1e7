#!/usr/bin/env bash
# Installs what the build and the tests need on a Debian machine: mono (with mcs, which its
# XmlSerializer needs), its Windows Forms and Web Services libraries, and Xvfb. The dotnet SDK is
# already there; NuGet packages come with the build's restore.
set -euo pipefail
packages="mono-devel libmono-system-windows-forms4.0-cil libmono-system-web-services4.0-cil xvfb"
missing=$(for p in $packages; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
  apt-get update
  apt-get install -y --no-install-recommends $missing
fi
