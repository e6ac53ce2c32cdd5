#!/usr/bin/env bash
# ./run.sh test   installs what the project needs, builds, starts the site on free ports of
#                 127.0.0.1 with a fresh database, runs the tests and stops the site.
# ./run.sh start  builds and serves the site on 127.0.0.1:8080 with the sample data.
set -euo pipefail
cd "$(dirname "$0")"
root=$PWD

install() {
  local pkgs="mono-complete mono-fastcgi-server4 nginx-light sqlite3 binutils-mingw-w64-x86-64 chromium chromium-driver"
  if ! dpkg -s $pkgs >/dev/null 2>&1; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $pkgs
  fi
}

build() {
  if [ ! -f src/App_JScript/jquery-3.4.1.min.js ]; then
    npm install --no-save --no-package-lock --prefix .run/npm jquery@3.4.1
    mkdir -p src/App_JScript
    cp .run/npm/node_modules/jquery/dist/jquery.min.js src/App_JScript/jquery-3.4.1.min.js
  fi
  dotnet build src/App.vbproj -nologo -v q -clp:ErrorsOnly
}

# A fresh database from the schema, and the given extra SQL files.
database() {
  rm -f src/App_Data/App.db
  cat src/App_Data/schema.sql "$@" | sqlite3 src/App_Data/App.db
}

free_port() {
  python3 -c 'import socket; s=socket.socket(); s.bind(("127.0.0.1", 0)); print(s.getsockname()[1])'
}

# Serves src/ on 127.0.0.1:$1 (nginx) through fastcgi-mono-server4 on 127.0.0.1:$2.
serve() {
  local port=$1 fcgi=$2 run=$root/.run
  mkdir -p "$run"
  cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events {}
http {
  access_log off;
  client_body_temp_path $run/body; proxy_temp_path $run/proxy; fastcgi_temp_path $run/fastcgi;
  uwsgi_temp_path $run/uwsgi; scgi_temp_path $run/scgi;
  server {
    listen 127.0.0.1:$port;
    root $root/src;
    location / {
      fastcgi_pass 127.0.0.1:$fcgi;
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
    }
  }
}
CONF
  MONO_IOMAP=all fastcgi-mono-server4 /applications=/:"$root/src" /socket=tcp:127.0.0.1:"$fcgi" > "$run/mono.log" 2>&1 &
  echo $! > "$run/mono.pid"
  nginx -c "$run/nginx.conf"
  for _ in $(seq 60); do
    curl -s -o /dev/null "http://127.0.0.1:$port/signin.aspx" && return 0
    sleep 1
  done
  echo "the site did not start: see $run/mono.log" >&2
  return 1
}

stop() {
  [ -f .run/nginx.pid ] && kill "$(cat .run/nginx.pid)" 2>/dev/null || true
  [ -f .run/mono.pid ] && kill "$(cat .run/mono.pid)" 2>/dev/null || true
  rm -f .run/nginx.pid .run/mono.pid
}

case "${1:-}" in
  test)
    install
    build
    dotnet build tests/Tests.vbproj -nologo -v q -clp:ErrorsOnly
    database
    trap stop EXIT
    port=$(free_port)
    serve "$port" "$(free_port)"
    SITE_URL="http://127.0.0.1:$port" DATABASE="$root/src/App_Data/App.db" \
      mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" tests/bin/Tests.dll --noresult --work=.run
    ;;
  start)
    install
    build
    database stubs/sample.sql
    trap stop EXIT
    serve 8080 9000
    echo "Sign in and open the template editor: http://127.0.0.1:8080/signin.aspx?UserID=alice&Permissions=A&PasswordListTemplateID=1&FormsBasedAuthentication=False&APR_Shared_Enabled=True&ExportSharedPasswordLists=True&PassiveNode=False&AllowADActions=True&PreventPersonalGenerator=False&PreventGeneratorChange=False&DefaultPasswordGenerator=0"
    echo "Ctrl+C stops the site."
    wait "$(cat .run/mono.pid)"
    ;;
  *)
    echo "usage: $0 test|start" >&2
    exit 2
    ;;
esac
