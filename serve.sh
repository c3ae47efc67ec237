#!/usr/bin/env bash
# Builds the site and serves src/ on http://127.0.0.1:$PORT/ (default 8080): Mono's FastCGI server
# runs the pages, nginx in front passes every request to it. Ctrl-C or SIGTERM stops both.
set -e
here=$(cd "$(dirname "$0")" && pwd)
PORT=${PORT:-8080}
FCGI_PORT=${FCGI_PORT:-$((PORT + 1))}
dotnet build "$here/src" -nologo -v q
tmp=$(mktemp -d)
trap 'kill $mono $nginx 2>/dev/null; rm -rf "$tmp"' EXIT
trap 'exit 0' INT TERM
cat > "$tmp/nginx.conf" <<CONF
daemon off;
pid $tmp/nginx.pid;
error_log $tmp/error.log;
events {}
http {
    access_log $tmp/access.log;
    client_body_temp_path $tmp/body;
    server {
        listen 127.0.0.1:$PORT;
        root $here/src;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_pass 127.0.0.1:$FCGI_PORT;
            fastcgi_index WebForm1.aspx;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
        }
    }
}
CONF
PATH="$here/stubs:$PATH" fastcgi-mono-server4 /applications=/:"$here/src/" /socket=tcp:127.0.0.1:$FCGI_PORT &
mono=$!
nginx -c "$tmp/nginx.conf" -p "$tmp" &
nginx=$!
echo "Serving http://127.0.0.1:$PORT/"
wait -n
