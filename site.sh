#!/usr/bin/env bash
# Installs what the page needs, builds it, starts PostgreSQL (database, role and schema made if
# missing) and the site (nginx in front of Mono's ASP.NET FastCGI server), then:
#   ./site.sh test    runs the tests against the site and stops what it started
#   ./site.sh start   serves http://127.0.0.1:8080/Laundry/VendorIssueReturnRegister.aspx until Ctrl+C
set -euo pipefail
mode=${1:-start}
root=$(cd "$(dirname "$0")" && pwd)
site=$root/src
port=8080
fcgi_port=9000

missing=""
for package in mono-fastcgi-server4 libmono-system-web-extensions4.0-cil nginx-light postgresql binutils-mingw-w64-x86-64; do
    dpkg -s "$package" >/dev/null 2>&1 || missing="$missing $package"
done
if [ -n "$missing" ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $missing
fi
(cd "$site" && npm install --no-audit --no-fund)
dotnet build "$site/App.vbproj" -nologo -v q

work=$(mktemp -d)
pids=()
stop_pg=""
cleanup() {
    for pid in "${pids[@]}"; do kill "$pid" 2>/dev/null || true; done
    wait 2>/dev/null || true
    [ -z "$stop_pg" ] || service postgresql stop >/dev/null
    rm -rf "$work"
}
trap cleanup EXIT
trap 'exit 130' INT TERM

if ! pg_isready -h 127.0.0.1 -q; then
    service postgresql start >/dev/null
    stop_pg=1
    for _ in $(seq 30); do pg_isready -h 127.0.0.1 -q && break; sleep 1; done
fi
as_postgres() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -tAc "$1"; }
[ -n "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'laundry'")" ] || as_postgres "CREATE ROLE laundry LOGIN PASSWORD 'laundry'"
[ -n "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'laundry'")" ] || as_postgres "CREATE DATABASE laundry OWNER laundry"
export LAUNDRY_DB="Host=127.0.0.1;Port=5432;Database=laundry;Username=laundry;Password=laundry"
PGPASSWORD=laundry PGOPTIONS="-c client_min_messages=warning" psql -h 127.0.0.1 -U laundry -d laundry -q -v ON_ERROR_STOP=1 -f "$site/App_Data/Laundry.sql"

cat > "$work/nginx.conf" <<EOF
daemon off;
pid $work/nginx.pid;
error_log $work/nginx-error.log;
events {}
http {
    include /etc/nginx/mime.types;
    access_log off;
    server {
        listen 127.0.0.1:$port;
        root $site;
        location /node_modules/ {}
        location = /Scripts/calendar.js { alias $root/stubs/calendar.js; }
        location = /jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css { alias $site/node_modules/jquery-ui/dist/themes/cupertino/jquery-ui.css; }
        location /jqueryui/css/cupertino/images/ { alias $site/node_modules/jquery-ui/dist/themes/cupertino/images/; }
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$fcgi_port;
        }
    }
}
EOF
# The tests run the site under en-US, whose short date puts the month first, so that they show the
# page's dd/MM/yyyy dates do not rest on the server's culture.
lang=${LANG:-}
[ "$mode" != test ] || lang=en_US.UTF-8
LANG=$lang fastcgi-mono-server4 /applications=/:"$site" /socket=tcp:127.0.0.1:$fcgi_port >"$work/mono.log" 2>&1 &
pids+=($!)
nginx -c "$work/nginx.conf" -p "$work" &
pids+=($!)
export SITE_URL="http://127.0.0.1:$port"
for _ in $(seq 60); do
    curl -sf -o /dev/null "$SITE_URL/Login.aspx" && break
    sleep 1
done

if [ "$mode" = test ]; then
    dotnet test "$root/tests" -nologo
else
    echo "Serving $SITE_URL/Laundry/VendorIssueReturnRegister.aspx (Ctrl+C stops)"
    wait
fi
