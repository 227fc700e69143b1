#!/usr/bin/env bash
# Starts the site on 127.0.0.1:$PORT (8080 unless set; its FastCGI server on $FASTCGI_PORT, PORT + 1): builds it, creates the database from the
# schema when it is missing, then runs Mono's FastCGI server behind nginx until Ctrl-C.
# "bash start.sh stop" stops a site started in the background. Pid and log files go to .run/.
set -euo pipefail
cd "$(dirname "$0")"
root=$(pwd)
run="$root/.run"
port=${PORT:-8080}
fastcgi_port=${FASTCGI_PORT:-$((port + 1))}

stop() {
    for name in nginx fastcgi; do
        [ -f "$run/$name.pid" ] && kill "$(cat "$run/$name.pid")" 2>/dev/null || true
        rm -f "$run/$name.pid"
    done
}
if [ "${1:-}" = stop ]; then stop; exit 0; fi

mkdir -p "$run" src/App_Data/mail
dotnet build src/App.vbproj -nologo -v q
dotnet build example/Example.vbproj -nologo -v q
[ -f src/App_Data/site.db ] || sqlite3 src/App_Data/site.db < src/App_Data/schema.sql

cat > "$run/nginx.conf" <<CONF
daemon off;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events { worker_connections 64; }
http {
    access_log $run/nginx-access.log;
    client_body_temp_path $run/client_body;
    fastcgi_temp_path $run/fastcgi_temp;
    proxy_temp_path $run/proxy_temp;
    uwsgi_temp_path $run/uwsgi_temp;
    scgi_temp_path $run/scgi_temp;
    server {
        listen 127.0.0.1:$port;
        root $root/src;
        location / {
            fastcgi_pass 127.0.0.1:$fastcgi_port;
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
        }
    }
}
CONF

trap 'stop' EXIT
trap 'exit 0' INT TERM
fastcgi-mono-server4 /applications=/:"$root/src" /socket=tcp:127.0.0.1:$fastcgi_port > "$run/fastcgi.log" 2>&1 &
echo $! > "$run/fastcgi.pid"
nginx -p "$run" -e "$run/nginx-error.log" -c "$run/nginx.conf" &
echo "Site on http://127.0.0.1:$port/ (Ctrl-C stops it)"
wait
