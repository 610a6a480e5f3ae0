#!/usr/bin/env bash
# Starts one web app with the stand-ins it needs: bash scripts/start.sh APP (mvcdemo, peldator, garranor, prestaged, wsstubs).
set -euo pipefail
source "$(dirname "$0")/lib.sh"
APP="${1:?usage: start.sh APP}"
case "$APP" in
  *) echo "unknown app: $APP" >&2; exit 2 ;;
esac
