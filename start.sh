#!/usr/bin/env bash
# Builds the page, then starts it on http://127.0.0.1:$PORT (default 8080): nginx in front of
# Mono's FastCGI server, the app root being src/. DB names the SQLite database file (default
# src/App_Data/app.db); it is created from src/App_Data/schema.sql when absent. Ctrl-C stops it.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
PORT=${PORT:-8080}
export DB=${DB:-$root/src/App_Data/app.db}
dotnet build -nologo -v q "$root/src/App.vbproj" > /dev/null
[ -f "$DB" ] || sqlite3 "$DB" < "$root/src/App_Data/schema.sql"
run=$(mktemp -d)
trap 'kill $(jobs -p) 2>/dev/null; rm -rf "$run"' EXIT
sed -e "s#@PORT@#$PORT#g" -e "s#@RUN@#$run#g" -e "s#@ROOT@#$root/src#g" "$root/nginx.conf" > "$run/nginx.conf"
fastcgi-mono-server4 /applications=/:"$root/src" /socket=unix:"$run/fastcgi.sock" > "$run/fastcgi.log" 2>&1 &
nginx -e "$run/nginx-error.log" -c "$run/nginx.conf" -p "$run" &
echo "http://127.0.0.1:$PORT/admin/useraccountpolicies/add.aspx"
wait -n
