#!/usr/bin/env bash
# Starts or stops the web host: nginx on localhost:80 in front of fastcgi-mono-server4, serving
# /WebApp from 002_WebApp/src and /TestWebService from stubs/ (build both first).
# Usage: bash webhost.sh start | stop
set -eu
top=$(cd "$(dirname "$0")" && pwd)
run=/tmp/backend-webhost
case "${1:-}" in
  start)
    bash "$0" stop
    mkdir -p "$run"
    cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
  access_log off;
  server {
    listen 127.0.0.1:80;
    server_name localhost;
    root $run/roots;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:9000;
    }
  }
}
CONF
    mkdir -p "$run/roots"
    ln -sfn "$top/002_WebApp/src" "$run/roots/WebApp"
    ln -sfn "$top/stubs" "$run/roots/TestWebService"
    nohup fastcgi-mono-server4 "/applications=/WebApp:$top/002_WebApp/src,/TestWebService:$top/stubs" \
      /socket=tcp:127.0.0.1:9000 > "$run/fastcgi.log" 2>&1 &
    echo $! > "$run/fastcgi.pid"
    nginx -c "$run/nginx.conf"
    # The first request compiles the pages; wait until the host answers.
    for _ in $(seq 60); do
      curl -sf -o /dev/null "http://localhost/TestWebService/Service1.asmx" && break
      sleep 1
    done
    echo "web host started: http://localhost/WebApp/SyncPage.aspx"
    ;;
  stop)
    for f in "$run/nginx.pid" "$run/fastcgi.pid"; do
      [ -f "$f" ] || continue
      pid=$(cat "$f")
      kill "$pid" 2>/dev/null || true
      while kill -0 "$pid" 2>/dev/null; do sleep 0.2; done
      rm -f "$f"
    done
    ;;
  *) echo "usage: bash webhost.sh start|stop" >&2; exit 2 ;;
esac
