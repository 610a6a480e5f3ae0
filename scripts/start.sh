#!/usr/bin/env bash
# Starts one web app with the stand-ins it needs: bash scripts/start.sh APP (mvcdemo, peldator, garranor, prestaged, wsstubs;
# teltaro: no site, only the SQL Server stand-in with the databases of TeltaRo's models, for its example and tests).
set -euo pipefail
source "$(dirname "$0")/lib.sh"
APP="${1:?usage: start.sh APP}"
stop_app "$APP"   # what an earlier start left running
mkdir -p "$RUN/$APP"
case "$APP" in
  mvcdemo)
    start_process mvcdemo monitoring mono "$ROOT/stubs/MonitoringServer/bin/MonitoringServer.exe" 8091
    wait_port 8091
    start_site mvcdemo "$ROOT/src/MDTMonitoringServiceMVCDemo" 8081 9081 ;;
  garranor)
    rm -rf "$RUN/garranor/sql"
    start_sqlserver 14333 "$RUN/garranor/sql" "$ROOT/src/TeltaRo/Schema/MDT2010_Prod.sql"
    start_site garranor "$ROOT/src/GarraNor" 8083 9083
    # The accounts: Mono's SqliteMembershipProvider (web.config) needs its Users table made.
    sqlite3 "$RUN/garranor/site/App_Data/Membership.db" <"$ROOT/src/GarraNor/App_Data/Membership.sql" ;;
  peldator)
    rm -rf "$RUN/peldator/sql"
    start_sqlserver 14332 "$RUN/peldator/sql" "$ROOT/src/TeltaRo/Schema/MDT.sql" "$ROOT/stubs/SccmSite/SCCM.sql"
    start_site peldator "$ROOT/src/PeldaTor" 8082 9082 ;;
  prestaged)
    rm -rf "$RUN/prestaged/sql"
    start_sqlserver 14334 "$RUN/prestaged/sql" "$ROOT/src/TeltaRo/Schema/MDT.sql" \
      "$ROOT/src/PreStagedComputers/PreStaging.sql" "$ROOT/stubs/SccmSite/SCCM.sql"
    start_site prestaged "$ROOT/src/PreStagedComputers" 8084 9084 ;;
  wsstubs)
    start_site wsstubs "$ROOT/stubs/WebServices" 8085 9085 ;;
  teltaro)
    rm -rf "$RUN/teltaro/sql"
    start_sqlserver 14335 "$RUN/teltaro/sql" "$ROOT/src/TeltaRo/Schema/MDT.sql" "$ROOT/src/TeltaRo/Schema/MDT2010_Prod.sql" \
      "$ROOT/stubs/SccmSite/SCCM.sql" ;;
  *) echo "unknown app: $APP" >&2; exit 2 ;;
esac
