#!/usr/bin/env bash
# Builds the site, creates its database from src/App_Data/schema.sql when it is missing, and
# serves it on 127.0.0.1 (Mono's ASP.NET under fastcgi-mono-server4, behind nginx), in the
# background. `./start.sh stop` stops it. PORT (default 8080) and FASTCGI_PORT (default 9000)
# choose the ports.
set -euo pipefail
cd "$(dirname "$0")"
root=$PWD
run=$root/run
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-9000}

stop() {
  [ -f "$run/nginx.pid" ] && kill "$(cat "$run/nginx.pid")" 2>/dev/null || true
  [ -f "$run/fastcgi.pid" ] && kill "$(cat "$run/fastcgi.pid")" 2>/dev/null || true
  rm -f "$run/nginx.pid" "$run/fastcgi.pid"
}
if [ "${1:-}" = stop ]; then stop; exit 0; fi
stop

dotnet build src/MSDS.vbproj -nologo -v q
[ -f src/App_Data/MSDS.db ] || sqlite3 src/App_Data/MSDS.db < src/App_Data/schema.sql

mkdir -p "$run/tmp"
cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
  access_log $run/nginx-access.log;
  client_body_temp_path $run/tmp/body;
  fastcgi_temp_path $run/tmp/fastcgi;
  proxy_temp_path $run/tmp/proxy;
  uwsgi_temp_path $run/tmp/uwsgi;
  scgi_temp_path $run/tmp/scgi;
  include /etc/nginx/mime.types;
  server {
    listen 127.0.0.1:$PORT;
    root $root/src;
    location = / { return 302 /UI/ShowMaterialSafetyDataSheetTablePage.aspx; }
    location ~ \.(css|js|png|gif|svg)\$ { }
    location / {
      fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
    }
  }
}
CONF

MONO_IOMAP=all nohup fastcgi-mono-server4 /applications=/:"$root/src" /socket=tcp:127.0.0.1:$FASTCGI_PORT > "$run/fastcgi.log" 2>&1 &
echo $! > "$run/fastcgi.pid"
nginx -c "$run/nginx.conf"
# The first request compiles the page: wait until the list page answers.
for _ in $(seq 1 120); do
  [ "$(curl -s -o /dev/null -w '%{http_code}' "http://127.0.0.1:$PORT/UI/ShowMaterialSafetyDataSheetTablePage.aspx")" = 200 ] && break
  sleep 1
done
echo "MSDS is at http://127.0.0.1:$PORT/"
