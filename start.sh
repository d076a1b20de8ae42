#!/bin/bash
# Serves the In-Patient Prescriptions page on 127.0.0.1: Mono's ASP.NET (fastcgi-mono-server4)
# behind nginx. Usage: ./start.sh [port]   (default 8080; SITE_ROOT=folder serves another copy of src/)
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
PORT="${1:-${PORT:-8080}}"
SITE_ROOT="$(cd "${SITE_ROOT:-$HERE/src}" && pwd)"
if [ ! -f "$SITE_ROOT/bin/App.dll" ] || [ -n "$(find "$HERE/src" \( -name '*.vb' -o -name '*.vbproj' \) -newer "$SITE_ROOT/bin/App.dll")" ]; then
  dotnet build "$HERE/src/App.vbproj" -nologo -v q
fi
RUN="${RUN_DIR:-/tmp/ipprescriptions-$PORT}"
mkdir -p "$RUN/temp"
rm -f "$RUN/fastcgi.sock"
[ "$(id -u)" = 0 ] && USER_LINE="user root;"
cat > "$RUN/nginx.conf" <<CONF
$USER_LINE
worker_processes 1;
daemon off;
pid $RUN/nginx.pid;
error_log $RUN/error.log;
events { worker_connections 64; }
http {
  access_log $RUN/access.log;
  client_body_temp_path $RUN/temp/body;
  proxy_temp_path $RUN/temp/proxy;
  fastcgi_temp_path $RUN/temp/fastcgi;
  uwsgi_temp_path $RUN/temp/uwsgi;
  scgi_temp_path $RUN/temp/scgi;
  client_max_body_size 20m;
  server {
    listen 127.0.0.1:$PORT;
    root $SITE_ROOT;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass unix:$RUN/fastcgi.sock;
    }
  }
}
CONF
export MONO_IOMAP=all
fastcgi-mono-server4 /applications=/:"$SITE_ROOT" /socket=unix:"$RUN/fastcgi.sock" > "$RUN/mono.log" 2>&1 &
MONO_PID=$!
nginx -c "$RUN/nginx.conf" &
NGINX_PID=$!
trap 'kill $MONO_PID $NGINX_PID 2>/dev/null; exit 0' INT TERM EXIT
echo "Serving http://127.0.0.1:$PORT/EMR/IPPrescriptions.aspx?Pt_no=P1&IpNo=IP1&DoCode=D1"
wait
