#!/usr/bin/env bash
# Builds the site, then serves it on http://127.0.0.1:$PORT/ (default 8080): nginx passes every request to
# fastcgi-mono-server4 on a loopback port (Debian's xsp4 dies at start under Mono 6.8). WEB_ROOT names the web
# root to serve (default: src/). Ctrl-C, the end of the caller, or the end of either server stops both.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
port=${PORT:-8080}
root=$(cd "${WEB_ROOT:-$here/src}" && pwd)

dotnet build "$here/src/App.vbproj" -nologo -v quiet

state=$(mktemp -d)
fastcgi_port=$(python3 -c 'import socket; s = socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])')
cat > "$state/nginx.conf" <<EOF
daemon off;
pid $state/nginx.pid;
error_log $state/error.log;
events {}
http {
    access_log off;
    client_body_temp_path $state/body;
    fastcgi_temp_path $state/fastcgi;
    proxy_temp_path $state/proxy;
    scgi_temp_path $state/scgi;
    uwsgi_temp_path $state/uwsgi;
    server {
        listen 127.0.0.1:$port;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME $root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
            fastcgi_pass 127.0.0.1:$fastcgi_port;
        }
    }
}
EOF

fastcgi-mono-server4 /applications=/:"$root"/ /socket=tcp:127.0.0.1:"$fastcgi_port" &
mono_server=$!
nginx -p "$state" -e "$state/error.log" -c "$state/nginx.conf" &
web_server=$!
trap 'kill $web_server $mono_server 2>/dev/null || true; wait; rm -rf "$state"' EXIT INT TERM
echo "Serving $root at http://127.0.0.1:$port/"
wait -n
