#!/usr/bin/env bash
# Shell functions shared by scripts/start.sh, scripts/stop.sh and the tests' fixtures. Sourced, not run.
ROOT="$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)"
RUN="$ROOT/run"

# Mono compiles VB Global.asax and VB views with `vbnc` from PATH: stubs/vbnc/vbnc runs Roslyn's vbc.exe.
export PATH="$ROOT/stubs/vbnc:$PATH"
export MONO_IOMAP=all
# EF4: the repaired System.Data.Entity that scripts/setup.sh puts into the private GAC run/gac.
export MONO_GAC_PREFIX="$RUN/gac"

# start_process NAME LABEL COMMAND...: runs COMMAND in the background, output in run/NAME/LABEL.log, pid in run/NAME/LABEL.pid
# (stop_app NAME ends it).
start_process() {
  local name="$1" label="$2"; shift 2
  mkdir -p "$RUN/$name"
  nohup "$@" >"$RUN/$name/$label.log" 2>&1 </dev/null &
  echo $! >"$RUN/$name/$label.pid"
}

# wait_port PORT [SECONDS]: waits until something listens on 127.0.0.1:PORT.
wait_port() {
  local port="$1" i
  for ((i = 0; i < ${2:-60} * 5; i++)); do
    (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && return 0
    sleep 0.2
  done
  echo "nothing listens on 127.0.0.1:$port" >&2; return 1
}

# start_site NAME SRC_DIR PORT FASTCGI_PORT: lays out run/NAME/site from SRC_DIR (its web files, no sources or project files)
# and SRC_DIR/bin, starts fastcgi-mono-server4 behind nginx on 127.0.0.1:PORT, waits until it answers, prints the URL.
start_site() {
  local name="$1" src="$2" port="$3" fcgi="$4" dir="$RUN/$1" code i
  rm -rf "$dir/site" "$dir/nginx"
  mkdir -p "$dir/site" "$dir/nginx/tmp"
  (cd "$src" && find . \( -name bin -o -name obj -o -name My -o -name 'My Project' -o -name Properties \) -prune -o -type f \
      ! -name '*.vb' ! -name '*.cs' ! -name '*.vbproj' ! -name '*.csproj' ! -name '*.user' ! -name '*.resx' ! -name '*.settings' \
      ! -name '*.edmx' ! -name '*.tt' ! -name '*.sln' -print0 | xargs -0r cp --parents -t "$dir/site")
  cp -r "$src/bin" "$dir/site/bin"
  start_process "$name" fastcgi fastcgi-mono-server4 /applications=/:"$dir/site" /socket=tcp:127.0.0.1:"$fcgi"
  cat >"$dir/nginx/nginx.conf" <<EOF
$( [ "$(id -u)" = 0 ] && echo "user root;" )
worker_processes 1;
pid $dir/nginx/master.pidfile;
error_log $dir/nginx/error.log;
events { worker_connections 64; }
http {
  access_log $dir/nginx/access.log;
  client_body_temp_path $dir/nginx/tmp/body;
  fastcgi_temp_path $dir/nginx/tmp/fastcgi;
  proxy_temp_path $dir/nginx/tmp/proxy;
  scgi_temp_path $dir/nginx/tmp/scgi;
  uwsgi_temp_path $dir/nginx/tmp/uwsgi;
  server {
    listen 127.0.0.1:$port;
    root $dir/site;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:$fcgi;
    }
  }
}
EOF
  start_process "$name" nginx nginx -c "$dir/nginx/nginx.conf" -p "$dir/nginx" -g "daemon off;"
  wait_port "$fcgi" 60 && wait_port "$port" 10 || return 1
  # The first request starts the application (and compiles Global.asax): wait for an answer that is not nginx's own 50x.
  for ((i = 0; i < 120; i++)); do
    code=$(curl -s -o /dev/null -m 60 -w '%{http_code}' "http://127.0.0.1:$port/" || true)
    case "$code" in 000|502|503|504) sleep 1 ;; *) echo "http://127.0.0.1:$port/"; return 0 ;; esac
  done
  echo "$name does not answer on http://127.0.0.1:$port/ (see $dir/fastcgi.log)" >&2; return 1
}

# stop_app NAME: ends every process whose pid file lies under run/NAME (the site and the app's stand-ins).
stop_app() {
  local f pid i
  [ -d "$RUN/$1" ] || return 0
  while IFS= read -r f; do
    pid=$(cat "$f" 2>/dev/null || true); rm -f "$f"
    [ -n "$pid" ] && kill "$pid" 2>/dev/null && { for i in $(seq 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
      kill -9 "$pid" 2>/dev/null || true; }
  done < <(find "$RUN/$1" -name '*.pid')
  return 0
}

# start_sqlserver PORT DATADIR SCHEMA_SCRIPT...: the SQL Server stand-in (stubs/SqlServer) on 127.0.0.1:PORT, database NAME in
# DATADIR/NAME.db (each script names its database with `USE NAME`), log in DATADIR/sqlserver.log, pid in DATADIR/sqlserver.pid.
start_sqlserver() {
  local port="$1" data="$2" pid i; shift 2
  mkdir -p "$data"
  nohup mono "$ROOT/stubs/SqlServer/bin/SqlServer.exe" "$port" "$data" "$@" >"$data/sqlserver.log" 2>&1 </dev/null &
  pid=$!; echo $pid >"$data/sqlserver.pid"
  for ((i = 0; i < 300; i++)); do
    (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && return 0
    kill -0 $pid 2>/dev/null || break
    sleep 0.2
  done
  echo "the SQL Server stand-in does not answer on 127.0.0.1:$port:" >&2; cat "$data/sqlserver.log" >&2; return 1
}
