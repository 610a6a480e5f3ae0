#!/usr/bin/env bash
# Stops what scripts/start.sh APP started.
set -euo pipefail
source "$(dirname "$0")/lib.sh"
APP="${1:?usage: stop.sh APP}"
stop_app "$APP"
