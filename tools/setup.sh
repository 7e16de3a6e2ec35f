#!/usr/bin/env bash
# Installs what PrinoRa needs from Debian (Mono, libgdiplus, Xvfb) when missing, then builds the
# program and the stand-in hosts. Used by start.sh and test.sh.
set -e
cd "$(dirname "$0")/.."
need=""
for p in mono-runtime libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil \
         libmono-system-servicemodel4.0a-cil libmono-system-xml-linq4.0-cil mono-devel libgdiplus xvfb; do
  dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
done
if [ -n "$need" ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $need >/dev/null
fi
dotnet build -v q -nologo stubs/Hosts/Hosts.vbproj >/dev/null
dotnet build -v q -nologo src/PrinoRa.vbproj >/dev/null
