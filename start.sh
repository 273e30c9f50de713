#!/bin/bash
# Builds the app, creates its database and schema when they are missing, and serves it:
# PostgreSQL, fastcgi-mono-server4 on 127.0.0.1:9000 and nginx on http://127.0.0.1:8080/.
set -e
cd "$(dirname "$0")"
dotnet build src/App.vbproj
service postgresql start
postgres() { runuser -u postgres -- psql -tAc "$1"; }
[ "$(postgres "SELECT 1 FROM pg_roles WHERE rolname = 'app'")" = 1 ] || postgres "CREATE ROLE app LOGIN PASSWORD 'app'"
[ "$(postgres "SELECT 1 FROM pg_database WHERE datname = 'app'")" = 1 ] || postgres "CREATE DATABASE app OWNER app"
PGPASSWORD=app PGOPTIONS='--client-min-messages=warning' psql -h 127.0.0.1 -U app -d app -q -f src/App_Data/Schema.sql
pkill -f fastcgi-mono-server4 && while pgrep -f fastcgi-mono-server4 > /dev/null; do sleep 0.2; done
[ -f /tmp/app-nginx.pid ] && nginx -p "$PWD/" -c nginx.conf -s stop 2>/dev/null && sleep 0.5
nohup fastcgi-mono-server4 --applications=/:"$PWD/src" --socket=tcp:127.0.0.1:9000 > /tmp/app-fastcgi.log 2>&1 &
nginx -p "$PWD/" -c nginx.conf
for i in $(seq 60); do curl -sf -o /dev/null http://127.0.0.1:8080/SignIn.axd && break || sleep 1; [ $i -lt 60 ] || { echo "The app did not answer: see /tmp/app-fastcgi.log" >&2; exit 1; }; done
echo "Serving http://127.0.0.1:8080/ - sign in at http://127.0.0.1:8080/SignIn.axd?UserID=..."
