#!/usr/bin/env bash
# Builds the site and serves it on 127.0.0.1: Debian's fastcgi-mono-server4 runs the ASP.NET
# application in site/, and nginx passes requests to it. PORT (default 8080) is the web port,
# FASTCGI_PORT (default 9000) the port between them. Serves until stopped, or until either server
# exits.
set -eu
PATH=$PATH:/usr/sbin
cd "$(dirname "$0")"
port=${PORT:-8080}
fastcgi_port=${FASTCGI_PORT:-9000}
site=$PWD/site
dotnet build src/App.vbproj -nologo -v q
run=$(mktemp -d)
cat > "$run/nginx.conf" <<CONF
daemon off;
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
  access_log off;
  client_body_temp_path $run;
  fastcgi_temp_path $run;
  server {
    listen 127.0.0.1:$port;
    root $site;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:$fastcgi_port;
    }
  }
}
CONF
trap 'kill $(jobs -p) 2>/dev/null; rm -rf "$run"' EXIT
trap 'exit 0' INT TERM
fastcgi-mono-server4 /applications=/:"$site" /socket=tcp:127.0.0.1:"$fastcgi_port" &
nginx -c "$run/nginx.conf" &
echo "http://127.0.0.1:$port/passwords/shared/editpassword.aspx"
wait -n
