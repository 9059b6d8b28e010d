#!/usr/bin/env bash
# Builds the site and runs it on 127.0.0.1:8080: PostgreSQL, fastcgi-mono-server4 and nginx.
#   bash site.sh start   build, load the schema, start the site (it keeps running)
#   bash site.sh stop    stop the host, nginx and PostgreSQL
#   bash site.sh test    build, start, run the NUnit tests against the site, stop
set -euo pipefail
cd "$(dirname "$0")"
root=$PWD
run=$root/.run
mkdir -p "$run"

build() {
  dotnet build src/App.vbproj -nologo -v q
  dotnet build stubs/SignIn/SignIn.vbproj -nologo -v q
}

database() {
  service postgresql start >/dev/null
  until su postgres -c "pg_isready -q -h 127.0.0.1"; do sleep 1; done
  if [ -z "$(su postgres -c "psql -tAc \"SELECT 1 FROM pg_roles WHERE rolname = 'eyeexam'\"")" ]; then
    su postgres -c "psql -q -c \"CREATE ROLE eyeexam LOGIN PASSWORD 'eyeexam'\""
  fi
  if [ -z "$(su postgres -c "psql -tAc \"SELECT 1 FROM pg_database WHERE datname = 'eyeexam'\"")" ]; then
    su postgres -c "psql -q -c 'CREATE DATABASE eyeexam OWNER eyeexam'"
    PGPASSWORD=eyeexam psql -q -h 127.0.0.1 -U eyeexam -d eyeexam -v ON_ERROR_STOP=1 -f db/schema.sql
  fi
}

stop() {
  [ -f "$run/nginx.pid" ] && nginx -c "$run/nginx.conf" -s stop 2>/dev/null || true
  [ -f "$run/host.pid" ] && kill "$(cat "$run/host.pid")" 2>/dev/null || true
  rm -f "$run/host.pid"
}

stop_all() {
  stop
  service postgresql stop > /dev/null
}

start() {
  stop
  cat > "$run/nginx.conf" <<CONF
worker_processes 1;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
  include /etc/nginx/mime.types;
  access_log off;
  server {
    listen 127.0.0.1:8080;
    location /js/ { alias /usr/share/javascript/jquery/; }
    location /img/ { root $root/src; }
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME $root/src\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:9000;
    }
  }
}
CONF
  setsid fastcgi-mono-server4 /applications=/:"$root/src/" /socket=tcp:127.0.0.1:9000 > "$run/host.log" 2>&1 < /dev/null &
  echo $! > "$run/host.pid"
  nginx -c "$run/nginx.conf"
  until curl -sf -o /dev/null "http://127.0.0.1:8080/Login.aspx"; do sleep 1; done
  echo "Eye examination: http://127.0.0.1:8080/EMR/EyeExamWithRights.aspx"
  echo "Sign-in stand-in: http://127.0.0.1:8080/Login.aspx"
}

case "${1:-}" in
  start) build; database; start ;;
  stop) stop_all ;;
  test)
    build
    dotnet build tests/Tests.vbproj -nologo -v q
    database
    trap stop_all EXIT
    start
    packages=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")
    status=0
    mono "$packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" tests/bin/Tests.dll --noresult --work="$run" | tee "$run/nunit.log" || status=$?
    sed -n 's/^  Test Count: [0-9]*, Passed: \([0-9]*\), Failed: \([0-9]*\).*/\1 passed, \2 failed/p' "$run/nunit.log"
    exit $status
    ;;
  *) echo "usage: bash site.sh start|stop|test" >&2; exit 2 ;;
esac
