#!/bin/bash
# Builds the site and serves it at http://127.0.0.1:8080/ through nginx and
# fastcgi-mono-server4 until stopped.
set -e
cd "$(dirname "$0")"
dotnet build src/App.vbproj
[ -f src/App_Data/Documents.db ] || sqlite3 src/App_Data/Documents.db < src/App_Data/Documents.sql
web=$PWD/src
run=$(mktemp -d)
chmod 755 "$run"
mkdir -m 777 "$run/tmp"
cat > "$run/nginx.conf" <<CONF
daemon off;
pid $run/nginx.pid;
error_log stderr;
events {}
http {
    access_log off;
    client_body_temp_path $run/tmp;
    client_max_body_size 8m;
    server {
        listen 127.0.0.1:8080;
        root $web;
        location / {
            fastcgi_pass 127.0.0.1:9000;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
trap 'kill $(jobs -p) 2>/dev/null; wait; rm -rf "$run"' EXIT
trap 'exit 0' INT TERM
fastcgi-mono-server4 /applications=/:"$web"/ /socket=tcp:127.0.0.1:9000 &
nginx -c "$run/nginx.conf" &
wait
