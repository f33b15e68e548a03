#!/usr/bin/env bash
# The project's one script.
#   ./run.sh setup   install what the build, the tests and the servers need; build
#   ./run.sh start   PostgreSQL (schema and seed), fastcgi-mono-server4 and nginx on 127.0.0.1
#   ./run.sh stop    end what start started
#   ./run.sh test    setup, a fresh start, the tests, stop
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
state=/tmp/pharmacystore
url=http://127.0.0.1:8080/PharmacyStore/StoreParameter.aspx

setup() {
  local need=""
  for p in mono-complete postgresql mono-fastcgi-server4 nginx-light; do
    dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
  done
  command -v llvm-rc >/dev/null || need="$need llvm"
  if [ -n "$need" ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y $need
  fi
  # jQuery and jQuery UI with its cupertino theme, from the npm registry, at the paths the page's head names.
  local ui=$here/src/jqueryui
  if [ ! -f "$here/src/Script/jquery.js" ] || [ ! -f "$ui/jquery-ui-1.8.20.min.js" ]; then
    local tmp; tmp=$(mktemp -d)
    (cd "$tmp" && npm pack jquery@3.7.1 jquery-ui-dist@1.13.3 jquery-ui-themes@1.12.0 >/dev/null &&
      for p in *.tgz; do mkdir "${p%.tgz}" && tar xzf "$p" -C "${p%.tgz}"; done)
    mkdir -p "$ui/css/cupertino"
    cp "$tmp/jquery-3.7.1/package/dist/jquery.min.js" "$here/src/Script/jquery.js"
    cp "$tmp/jquery-ui-dist-1.13.3/package/jquery-ui.min.js" "$ui/jquery-ui-1.8.20.min.js"
    cp "$tmp/jquery-ui-themes-1.12.0/package/themes/cupertino/jquery-ui.min.css" "$ui/css/cupertino/jquery-ui-1.10.0.custom.css"
    cp -r "$tmp/jquery-ui-themes-1.12.0/package/themes/cupertino/images" "$ui/css/cupertino/"
    rm -rf "$tmp"
  fi
  dotnet build "$here/src/App.vbproj" -nologo -v q
}

pg() { runuser -u postgres -- "$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)/$1" "${@:2}"; }

start() {
  mkdir -p "$state"
  chown postgres "$state"
  if [ ! -d "$state/pg" ]; then
    pg initdb -D "$state/pg" -A trust -U postgres >/dev/null
  fi
  pg pg_ctl -D "$state/pg" -l "$state/pg.log" -o "-p 5433 -h 127.0.0.1 -k $state" -w start >/dev/null
  if pg createdb -h 127.0.0.1 -p 5433 pharmacystore 2>/dev/null; then
    PGOPTIONS=--client-min-messages=warning psql -q -h 127.0.0.1 -p 5433 -U postgres -d pharmacystore -v ON_ERROR_STOP=1 -f "$here/src/App_Data/PharmacyStore.sql"
  fi
  fastcgi-mono-server4 --applications=/:"$here/src" --socket=tcp:127.0.0.1:9010 \
    --logfile="$state/fastcgi.log" >"$state/fastcgi.out" 2>&1 &
  echo $! >"$state/fastcgi.pid"
  cat >"$state/nginx.conf" <<CONF
pid $state/nginx.pid;
error_log $state/nginx.log;
events {}
http {
  include /etc/nginx/mime.types;
  access_log off;
  server {
    listen 127.0.0.1:8080;
    root $here/src;
    location / { return 404; }
    location /Script/ {}
    location /Img/ {}
    location /jqueryui/ {}
    location ~ \.(aspx|axd)\$ {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_pass 127.0.0.1:9010;
    }
  }
}
CONF
  nginx -c "$state/nginx.conf" -p "$state"
  for _ in $(seq 60); do
    [ "$(curl -s -o /dev/null -w "%{http_code}" "$url")" = 200 ] && break
    sleep 1
  done
  echo "$url"
}

stop() {
  [ -f "$state/nginx.pid" ] && nginx -c "$state/nginx.conf" -p "$state" -s quit 2>/dev/null || true
  [ -f "$state/fastcgi.pid" ] && kill "$(cat "$state/fastcgi.pid")" 2>/dev/null || true
  rm -f "$state/fastcgi.pid"
  [ -f "$state/pg/postmaster.pid" ] && pg pg_ctl -D "$state/pg" -m fast -w stop >/dev/null || true
}

test() {
  setup
  stop
  rm -rf "$state"
  start
  trap stop EXIT
  dotnet test "$here/tests/Tests.vbproj" -nologo
}

"${1:-start}"
