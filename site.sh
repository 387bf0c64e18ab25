#!/usr/bin/env bash
# Builds the System Settings page and serves src/ with Mono's ASP.NET (fastcgi-mono-server4) behind nginx
# on 127.0.0.1.
#   ./site.sh        serve until Ctrl+C, on port $PORT (8080 unless told otherwise)
#   ./site.sh test   serve a copy of the site, with a store of its own, on port $PORT (8090 unless told
#                    otherwise) and run the tests against it
set -euo pipefail
cd "$(dirname "$0")"
if [ "${1:-}" = test ]; then PORT=${PORT:-8090}; else PORT=${PORT:-8080}; fi
run=$(mktemp -d)
chmod 755 "$run"
trap 'kill $(jobs -p) 2>/dev/null; wait; rm -rf "$run"' EXIT

dotnet build src/App.vbproj -nologo -v quiet
root=$PWD/src
if [ "${1:-}" = test ]; then
    cp -r src "$run/site"
    root=$run/site
    rm -f "$root"/App_Data/*.xml "$root"/images/logos/*
fi

cat > "$run/nginx.conf" <<NGINX
pid $run/nginx.pid;
error_log $run/nginx.log;
events {}
http {
    access_log off;
    client_body_temp_path $run/body;
    fastcgi_temp_path $run/fastcgi;
    proxy_temp_path $run/proxy;
    uwsgi_temp_path $run/uwsgi;
    scgi_temp_path $run/scgi;
    server {
        listen 127.0.0.1:$PORT;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$((PORT + 1));
        }
    }
}
NGINX
fastcgi-mono-server4 /applications=/:"$root" /socket=tcp:127.0.0.1:$((PORT + 1)) > "$run/mono.log" 2>&1 &
nginx -c "$run/nginx.conf" -g 'daemon off;' &

url=http://127.0.0.1:$PORT/admin/passwordresetportal/systemsettings/default.aspx
for _ in $(seq 60); do [ "$(curl -s -o /dev/null -w "%{http_code}" "$url")" = 200 ] && break; sleep 1; done
if [ "${1:-}" = test ]; then
    SITE_URL=$url SITE_ROOT=$root dotnet test tests
else
    echo "Serving the System Settings page at $url"
    wait
fi
