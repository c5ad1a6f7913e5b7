#!/usr/bin/env bash
# Builds the site and serves it on 127.0.0.1:$PORT (default 8080) through nginx, which hands every request to
# fastcgi-mono-server4 on 127.0.0.1:$FASTCGI_PORT (default PORT + 1). Ctrl-C stops it.
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-$((PORT + 1))}
site=$PWD/src
[ -d src/node_modules ] || (cd src && npm ci --no-audit --no-fund)
dotnet build src/App.vbproj -nologo -v quiet
run=$(mktemp -d)
trap 'kill $fcgi $web 2>/dev/null; wait; rm -rf "$run"' EXIT
trap 'exit 130' INT TERM
cat > "$run/nginx.conf" <<CONF
daemon off;
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
    access_log off;
    client_body_temp_path $run/body;
    fastcgi_temp_path $run/fastcgi;
    server {
        listen 127.0.0.1:$PORT;
        root $site;
        location / {
            fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF
fastcgi-mono-server4 /applications=/:"$site"/ /socket=tcp:127.0.0.1:$FASTCGI_PORT & fcgi=$!
nginx -p "$run/" -c "$run/nginx.conf" & web=$!
echo "Serving http://127.0.0.1:$PORT/Insurance/InsReimbursment.aspx (Ctrl-C stops it)"
wait $web
