#!/usr/bin/env bash
# Builds the project, runs setup.sh, and serves src/ on http://127.0.0.1:8080/ with Mono's FastCGI host (on
# 127.0.0.1:9000) behind nginx. "./start.sh stop" stops both servers.
set -euo pipefail
cd "$(dirname "$0")"
run=/tmp/fennoren-host
if [ -f "$run/nginx.pid" ]; then nginx -p "$run" -c nginx.conf -s stop || true; fi
if [ -f "$run/fastcgi.pid" ]; then kill "$(cat "$run/fastcgi.pid")" 2>/dev/null || true; fi
rm -rf "$run"
[ "${1:-}" = stop ] && exit 0
./setup.sh
dotnet build src -v q
mkdir -p "$run"
cat > "$run/nginx.conf" <<CONF
error_log $run/nginx-error.log;
pid $run/nginx.pid;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:8080;
        root $PWD/src;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
            fastcgi_pass 127.0.0.1:9000;
        }
    }
}
CONF
setsid fastcgi-mono-server4 /applications=/:"$PWD/src" /socket=tcp:127.0.0.1:9000 > "$run/fastcgi.log" 2>&1 < /dev/null &
echo $! > "$run/fastcgi.pid"
nginx -p "$run" -c nginx.conf
# The first request compiles the markup, which takes some seconds.
for _ in $(seq 60); do
    if curl -sf -o /dev/null http://127.0.0.1:8080/ShowTO4IxneLin.aspx; then
        echo "Serving http://127.0.0.1:8080/ShowTO4IxneLin.aspx (stop with ./start.sh stop)"
        exit 0
    fi
    sleep 2
done
echo "The page did not answer; see $run/fastcgi.log" >&2
exit 1
