#!/usr/bin/env bash
# Starts Fennoren's bill page on 127.0.0.1: builds, starts PostgreSQL, loads the schema into a
# new database, and serves the app's root with fastcgi-mono-server4 behind nginx.
# APP (the app's root, src/), DB (fennoren) and PORT (8080) choose another instance: test.sh starts
# the tests' own so. A second start on the same port replaces the first.
set -e
cd "$(dirname "$0")"
APP=${APP:-$PWD/src} DB=${DB:-fennoren} PORT=${PORT:-8080}
RUN=/tmp/fennoren-$PORT
dotnet build src/Fennoren.vbproj -nologo -v q
pg_ctlcluster 15 main start > /dev/null 2>&1 || true
sql() { runuser -u postgres -- psql -qtAX "$@"; }
[ "$(sql -c "SELECT 1 FROM pg_roles WHERE rolname = 'fennoren'")" = 1 ] || sql -c "CREATE ROLE fennoren LOGIN PASSWORD 'fennoren'"
if [ "$(sql -c "SELECT 1 FROM pg_database WHERE datname = '$DB'")" != 1 ]; then
    runuser -u postgres -- createdb -O fennoren "$DB"
    sql -v ON_ERROR_STOP=1 -d "$DB" -c "SET ROLE fennoren" -f - < src/Schema.sql
fi
kill $(cat "$RUN"/*.pid 2>/dev/null) 2>/dev/null && sleep 1 || true
mkdir -p "$RUN"
fastcgi-mono-server4 /applications=/:"$APP" /socket=tcp:127.0.0.1:$((PORT + 1)) > "$RUN/fastcgi.log" 2>&1 &
echo $! > "$RUN/fastcgi.pid"
cat > "$RUN/nginx.conf" <<CONF
pid $RUN/nginx.pid;
error_log $RUN/nginx.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:$PORT;
        root $APP;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param PATH_INFO "";
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_pass 127.0.0.1:$((PORT + 1));
        }
    }
}
CONF
nginx -c "$RUN/nginx.conf"
until curl -s -o /dev/null -w '%{http_code}' "http://127.0.0.1:$PORT/" | grep -qv '000\|502'; do sleep 1; done
echo "Bill page: http://127.0.0.1:$PORT/BillPrint.axd?StoreCode=1&TerminalNumber=1&TransactionDate=2026-12-15&TransactionSeries=A&TransactionNumber=101&Type=Bill"
