#!/bin/bash
# Starts the site in the foreground: Mono's FastCGI server behind nginx, on loopback.
# Settings: PORT (nginx, default 8080) and FASTCGI_PORT (default 9000).
set -e
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-9000}
ROOT="$(cd "$(dirname "$0")" && pwd)"
SITE="$ROOT/src"
[ -f "$SITE/bin/App.dll" ] || dotnet build "$SITE/App.vbproj"
RUN="$(mktemp -d)"
mkdir -p "$RUN/temp"
cat > "$RUN/nginx.conf" <<CONF
daemon off;
worker_processes 1;
pid $RUN/nginx.pid;
error_log $RUN/error.log;
events { worker_connections 64; }
http {
  access_log $RUN/access.log;
  client_body_temp_path $RUN/temp/body;
  fastcgi_temp_path $RUN/temp/fastcgi;
  proxy_temp_path $RUN/temp/proxy;
  uwsgi_temp_path $RUN/temp/uwsgi;
  scgi_temp_path $RUN/temp/scgi;
  include /etc/nginx/mime.types;
  server {
    listen 127.0.0.1:$PORT;
    root $SITE;
    location ~ \.aspx\$ {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
    }
  }
}
CONF
fastcgi-mono-server4 /applications=/:"$SITE" /socket=tcp:127.0.0.1:$FASTCGI_PORT &
FASTCGI=$!
nginx -c "$RUN/nginx.conf" &
NGINX=$!
trap 'kill $NGINX $FASTCGI 2>/dev/null; wait; rm -rf "$RUN"' EXIT
trap 'exit 0' INT TERM
echo "Serving http://127.0.0.1:$PORT/passwords/templates/add.aspx (Ctrl-C stops)"
wait
