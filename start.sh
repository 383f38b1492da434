#!/usr/bin/env bash
# Starts MariaDB and loads db/ into the database "fennoren", builds, and serves src/ at
# http://127.0.0.1:8080/ShowDorrenia.aspx through nginx and fastcgi-mono-server4 until stopped.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
run=/tmp/fennoren-run   # nginx's own config, pid, log and temp files

service mariadb start >/dev/null
for i in $(seq 30); do mariadb-admin -uroot ping >/dev/null 2>&1 && break; sleep 1; done
mariadb -uroot <<'SQL'
CREATE DATABASE IF NOT EXISTS fennoren;
CREATE USER IF NOT EXISTS 'fennoren'@'127.0.0.1' IDENTIFIED BY 'fennoren';
CREATE USER IF NOT EXISTS 'fennoren'@'localhost' IDENTIFIED BY 'fennoren';
GRANT ALL ON fennoren.* TO 'fennoren'@'127.0.0.1';
GRANT ALL ON fennoren.* TO 'fennoren'@'localhost';
SQL
mariadb -uroot fennoren < "$root/db/schema.sql"
mariadb -uroot fennoren < "$root/db/sample.sql"

dotnet build "$root/Fennoren.slnx"

mkdir -p "$run"
cat > "$run/nginx.conf" <<CONF
pid $run/nginx.pid;
error_log $run/error.log;
events {}
http {
  access_log off;
  client_body_temp_path $run;
  fastcgi_temp_path $run;
  proxy_temp_path $run;
  server {
    listen 127.0.0.1:8080;
    root $root/src;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:9000;
    }
  }
}
CONF
# stubs/ holds the vbnc that Mono calls to compile the page.
PATH="$root/stubs:$PATH" fastcgi-mono-server4 /applications=/:"$root/src" /socket=tcp:127.0.0.1:9000 &
fastcgi=$!
nginx -c "$run/nginx.conf" -g 'daemon off;' &
web=$!
trap 'kill $fastcgi $web 2>/dev/null' EXIT INT TERM
echo "Serving http://127.0.0.1:8080/ShowDorrenia.aspx"
wait
