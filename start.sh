#!/usr/bin/env bash
# Builds the page and starts it all on 127.0.0.1: MariaDB in .run/db (created and filled from src/App_Data/hospital.sql
# when new), the web application src/ under fastcgi-mono-server4, and nginx in front on port 8380. Ctrl-C stops it all.
set -e
cd "$(dirname "$0")"
run=$PWD/.run
mkdir -p "$run"
dotnet build src/App.vbproj -nologo -v q
dotnet build stubs/Stubs.vbproj -nologo -v q
trap 'kill $(jobs -p) 2>/dev/null' EXIT
trap exit INT TERM
[ -d "$run/db" ] || mariadb-install-db --no-defaults --datadir="$run/db" --user=root --auth-root-authentication-method=normal >"$run/db.log"
mariadbd --no-defaults --datadir="$run/db" --user=root --port=3380 --bind-address=127.0.0.1 --socket="$run/db.sock" >>"$run/db.log" 2>&1 &
until mariadb-admin --no-defaults --socket="$run/db.sock" -uroot ping >/dev/null 2>&1; do sleep 1; done
if mariadb --no-defaults --socket="$run/db.sock" -uroot -e "CREATE DATABASE hospital" 2>/dev/null; then
  mariadb --no-defaults --socket="$run/db.sock" -uroot hospital <src/App_Data/hospital.sql
fi
fastcgi-mono-server4 --applications=/:"$PWD/src" --socket=tcp:127.0.0.1:9380 >"$run/mono.log" 2>&1 &
cat >"$run/nginx.conf" <<EOF
pid $run/nginx.pid;
error_log $run/nginx.log;
events {}
http {
  access_log off;
  server {
    listen 127.0.0.1:8380;
    root $PWD/src;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_param PATH_INFO "";
      fastcgi_pass 127.0.0.1:9380;
    }
  }
}
EOF
nginx -p "$run" -c "$run/nginx.conf" -g "daemon off;" &
echo "Open http://127.0.0.1:8380/IP/PatientWiseBedStatus.aspx (sign in at the stand-in it leads to). Ctrl-C stops it."
wait
