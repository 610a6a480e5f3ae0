#!/usr/bin/env bash
# Shell functions shared by scripts/start.sh, scripts/stop.sh and the tests' fixtures. Sourced, not run.
ROOT="$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)"
RUN="$ROOT/run"

# start_site NAME SRC_DIR PORT FASTCGI_PORT: lays out run/NAME/site from SRC_DIR and its bin/, starts fastcgi-mono-server4 behind nginx.
# (written by the web host issue)

# start_sqlserver PORT DATADIR SCHEMA_SCRIPT...: the SQL Server stand-in (stubs/SqlServer).
# (written by the SQL Server stand-in issue)
