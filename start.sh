#!/usr/bin/env bash
# Builds the site and serves the page at http://127.0.0.1:$PORT/IP/DischargeBilling.aspx
# until it is stopped. Mono's fastcgi-mono-server4 behind nginx stands in for IIS, and
# PostgreSQL for the hospital's SQL Server.
set -euo pipefail
cd "$(dirname "$0")"
PORT=${PORT:-8080}
FASTCGI_PORT=${FASTCGI_PORT:-9000}

need=()
for package in mono-fastcgi-server4 libmono-system-web-extensions4.0-cil nginx postgresql; do
    dpkg -s "$package" >/dev/null 2>&1 || need+=("$package")
done
if [ ${#need[@]} -gt 0 ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi

dotnet build src/App.vbproj

# The database of web.config's connection string, and its schema, where missing.
pg_ctlcluster 15 main status >/dev/null || pg_ctlcluster 15 main start
as_postgres() { runuser -u postgres -- psql -qtA -c "$1"; }
[ "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'billing'")" = 1 ] ||
    as_postgres "CREATE ROLE billing LOGIN PASSWORD 'billing'"
[ "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'ipbilling'")" = 1 ] ||
    as_postgres "CREATE DATABASE ipbilling OWNER billing"
PGPASSWORD=billing psql -h 127.0.0.1 -U billing -d ipbilling -q -v ON_ERROR_STOP=1 -f src/App_Data/billing.sql

run=$PWD/.run
mkdir -p "$run/tmp"
cat > "$run/nginx.conf" <<EOF
daemon off;
master_process off;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
    access_log off;
    client_body_temp_path $run/tmp/body;
    fastcgi_temp_path $run/tmp/fastcgi;
    proxy_temp_path $run/tmp/proxy;
    uwsgi_temp_path $run/tmp/uwsgi;
    scgi_temp_path $run/tmp/scgi;
    server {
        listen 127.0.0.1:$PORT;
        root $PWD/src;
        location / {
            fastcgi_pass 127.0.0.1:$FASTCGI_PORT;
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
        }
    }
}
EOF

trap 'exit 0' INT TERM
trap 'kill $(jobs -p) 2>/dev/null' EXIT
fastcgi-mono-server4 /socket=tcp:127.0.0.1:$FASTCGI_PORT /applications=/:$PWD/src/ &
nginx -p "$run" -e "$run/nginx-error.log" -c "$run/nginx.conf" &
echo "Serving http://127.0.0.1:$PORT/IP/DischargeBilling.aspx"
wait -n
