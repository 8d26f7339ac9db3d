#!/bin/sh
# Serves src/ with fastcgi-mono-server4 behind nginx on 127.0.0.1:$PORT (default 8080);
# the FastCGI socket is 127.0.0.1:$FASTCGI_PORT (default 9000). Stops both when it ends.
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-9000}
SITE=$(cd "$(dirname "$0")/src" && pwd)
RUN=$(mktemp -d) && chmod 755 "$RUN"
cat > "$RUN/nginx.conf" <<CONF
pid $RUN/nginx.pid;
error_log $RUN/error.log;
events {}
http {
  access_log $RUN/access.log;
  client_body_temp_path $RUN/body;
  fastcgi_temp_path $RUN/fastcgi;
  proxy_temp_path $RUN/proxy;
  scgi_temp_path $RUN/scgi;
  uwsgi_temp_path $RUN/uwsgi;
  server {
    listen 127.0.0.1:$PORT;
    root $SITE;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
    }
  }
}
CONF
fastcgi-mono-server4 --applications=/:"$SITE" --socket=tcp:127.0.0.1:"$FASTCGI_PORT" &
MONO=$!
nginx -p "$RUN" -e "$RUN/error.log" -c "$RUN/nginx.conf" -g 'daemon off;' &
NGINX=$!
trap 'kill $NGINX $MONO 2>/dev/null; rm -rf "$RUN"' EXIT
trap 'exit 0' INT TERM
wait
