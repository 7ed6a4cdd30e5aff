#!/bin/bash
# Starts the page on http://127.0.0.1:8080/admin/systemsettings/Default.aspx: PostgreSQL with a
# fresh copy of the schema, the Mono FastCGI server on 127.0.0.1:9000, and nginx in front of it.
set -e
cd "$(dirname "$0")/.."
root=$PWD
run=$root/build/run
bash scripts/stop.sh
bash scripts/build.sh
mkdir -p $run/nginx

pg_ctlcluster 15 main start >/dev/null 2>&1 || true
su postgres -c "psql -q -v ON_ERROR_STOP=1" <<'SQL'
DROP DATABASE IF EXISTS systemsettings WITH (FORCE);
DO $$ BEGIN
  IF NOT EXISTS (SELECT 1 FROM pg_roles WHERE rolname = 'systemsettings') THEN
    CREATE ROLE systemsettings LOGIN PASSWORD 'systemsettings';
  END IF;
END $$;
CREATE DATABASE systemsettings OWNER systemsettings;
SQL
PGPASSWORD=systemsettings PGOPTIONS="-c client_min_messages=warning" psql -q -h 127.0.0.1 -U systemsettings -d systemsettings -v ON_ERROR_STOP=1 -f src/App_Data/schema.sql

export MONO_IOMAP=all
nohup fastcgi-mono-server4 /applications=/:$root/build/www /socket=tcp:127.0.0.1:9000 \
  > $run/fastcgi.log 2>&1 &
echo $! > $run/fastcgi.pid

cat > $run/nginx.conf <<CONF
worker_processes 1;
pid $run/nginx.pid;
error_log $run/nginx-error.log;
events { worker_connections 64; }
http {
  access_log $run/nginx-access.log;
  client_body_temp_path $run/nginx/body;
  fastcgi_temp_path $run/nginx/fastcgi;
  proxy_temp_path $run/nginx/proxy;
  uwsgi_temp_path $run/nginx/uwsgi;
  scgi_temp_path $run/nginx/scgi;
  client_max_body_size 20m;
  server {
    listen 127.0.0.1:8080;
    root $root/build/www;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:9000;
    }
  }
}
CONF
nginx -c $run/nginx.conf
for i in $(seq 60); do
  curl -s -o /dev/null http://127.0.0.1:8080/admin/systemsettings/Default.aspx && break
  sleep 1
done
echo "Serving http://127.0.0.1:8080/admin/systemsettings/Default.aspx"
