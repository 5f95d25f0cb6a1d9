#!/bin/bash
# Builds src/, loads the private PostgreSQL (scripts/db.sh) and serves src/ with
# fastcgi-mono-server4 behind nginx on 127.0.0.1:8080; both stay running in the background, and a
# second run replaces the first.
set -e
ROOT=$(cd "$(dirname "$0")/.." && pwd)
RUN=${FENNOREN_RUN:-/tmp/fennoren-web}
PORT=8080
FCGI_PORT=9090
dotnet build "$ROOT/src/FennorenTITransaction.vbproj" -nologo -v q -clp:ErrorsOnly
bash "$ROOT/scripts/db.sh"
mkdir -p "$RUN"
for pid in "$RUN/fastcgi.pid" "$RUN/nginx.pid"; do
    [ -f "$pid" ] && kill "$(cat "$pid")" 2>/dev/null || true
    rm -f "$pid"
done
sleep 1
cat > "$RUN/nginx.conf" <<CONF
daemon off;
pid $RUN/nginx.pid;
error_log $RUN/nginx-error.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:$PORT;
        root $ROOT/src;
        location / {
            fastcgi_pass 127.0.0.1:$FCGI_PORT;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
setsid nohup fastcgi-mono-server4 /applications=/:"$ROOT/src/" /socket=tcp:127.0.0.1:$FCGI_PORT \
    > "$RUN/fastcgi.log" 2>&1 < /dev/null &
echo $! > "$RUN/fastcgi.pid"
setsid nohup nginx -c "$RUN/nginx.conf" -p "$RUN" > "$RUN/nginx.log" 2>&1 < /dev/null &
# The first request compiles the page's markup.
for i in $(seq 1 60); do
    [ "$(curl -s -o /dev/null -w '%{http_code}' "http://127.0.0.1:$PORT/WebForm1.aspx")" = 200 ] && break
    sleep 1
done
echo "http://127.0.0.1:$PORT/WebForm1.aspx"
