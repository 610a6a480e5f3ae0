#!/usr/bin/env bash
# Installs the Debian packages the build and the web host need (when missing), then restores and builds the solution.
set -euo pipefail
cd "$(dirname "$0")/.."
pkgs="mono-complete mono-fastcgi-server4 nginx-light sqlite3"
missing=""
for p in $pkgs; do dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"; done
if [ -n "$missing" ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y $missing
fi
dotnet build Backend.slnx
# EF4 on Mono: Mono's System.Data.Entity with the resources it lacks, in the private GAC run/gac (MONO_GAC_PREFIX in lib.sh).
[ run/gac/lib/mono/gac/System.Data.Entity/4.0.0.0__b77a5c561934e089/System.Data.Entity.dll -nt \
  stubs/EntityFrameworkResources/bin/EntityFrameworkResources.exe ] || mono stubs/EntityFrameworkResources/bin/EntityFrameworkResources.exe run/gac
