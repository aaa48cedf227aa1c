#!/usr/bin/env bash
# Hosts both web apps on http://127.0.0.1:8080/upgrade/ and /inline/: Debian's
# fastcgi-mono-server4 runs ASP.NET, nginx passes it the requests. Ctrl+C stops both.
set -e
root=$(cd "$(dirname "$0")" && pwd)
run=$(mktemp -d)
cat > "$run/nginx.conf" <<EOF
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:8080;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:9000;
        }
    }
}
EOF
trap 'kill $(jobs -p) 2>/dev/null' EXIT
trap exit INT TERM
fastcgi-mono-server4 /applications=/upgrade:"$root/001_FMStocksUpgrade/src",/inline:"$root/003_FMStocksInline/src" \
    /socket=tcp:127.0.0.1:9000 &
nginx -e "$run/error.log" -c "$run/nginx.conf" -g 'daemon off;' &
wait
