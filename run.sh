#!/usr/bin/env bash
# bash run.sh start: installs what is missing, builds, starts the database and the site on
# http://127.0.0.1:8080/. bash run.sh test: the same, then runs the tests.
set -euo pipefail
cd "$(dirname "$0")"

if ! dpkg -s mono-devel mono-fastcgi-server4 nginx postgresql >/dev/null 2>&1; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq mono-devel mono-fastcgi-server4 nginx postgresql >/dev/null
fi

dotnet build src/App.vbproj -nologo -v q

service postgresql start >/dev/null
su postgres -c "psql -q -tc \"SELECT 1 FROM pg_roles WHERE rolname = 'app'\"" | grep -q 1 ||
    su postgres -c "psql -q -c \"CREATE ROLE app LOGIN PASSWORD 'app'\" -c 'CREATE DATABASE app OWNER app'"
PGPASSWORD=app PGOPTIONS="--client-min-messages=warning" psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U app app -f src/App_Data/schema.sql

mkdir -p host/run
[ -f host/run/nginx.pid ] && nginx -p "$PWD/host/" -c nginx.conf -s stop 2>/dev/null || true
pkill -f fastcgi-mono-server4 || true
nohup fastcgi-mono-server4 --applications=/:"$PWD/src" --socket=tcp:127.0.0.1:9000 >host/run/mono.log 2>&1 &
nginx -p "$PWD/host/" -c nginx.conf
for i in $(seq 60); do
    [ "$(curl -s -o /dev/null -w "%{http_code}" http://127.0.0.1:8080/)" = 401 ] && break
    sleep 1
done
echo "site: http://127.0.0.1:8080/admin/emailtemplates/addnotificationgroup.aspx"

if [ "${1:-start}" = test ]; then
    dotnet test tests/Tests.vbproj -nologo
fi
