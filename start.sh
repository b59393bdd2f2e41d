#!/usr/bin/env bash
# Builds the UTI entry form, creates its database from src/schema.sql (with the sample hospital
# data of stubs/sample-data.sql) when there is none, and serves the site on 127.0.0.1:$PORT
# (8080 by default) with Mono's FastCGI server behind nginx. Ctrl-C stops both.
# FRESH_DB=1 makes the database anew first (the test command does).
set -euo pipefail
ROOT=$(cd "$(dirname "$0")" && pwd)
SITE=$ROOT/src
RUN=$ROOT/.run
PORT=${PORT:-8080}
FCGI_PORT=${FCGI_PORT:-$((PORT + 1000))}

(cd "$SITE" && npm install --no-audit --no-fund --loglevel=error)
dotnet build "$SITE/App.vbproj" -nologo -v:q
mkdir -p "$SITE/App_Data" "$RUN"
DB=$SITE/App_Data/UTIEntry.db
if [ "${FRESH_DB:-}" = 1 ]; then rm -f "$DB"; fi
if [ ! -f "$DB" ]; then
  sqlite3 "$DB" < "$SITE/schema.sql"
  sqlite3 "$DB" < "$ROOT/stubs/sample-data.sql"
fi

cat > "$RUN/nginx.conf" <<CONF
daemon off;
pid $RUN/nginx.pid;
error_log $RUN/nginx-error.log;
events {}
http {
  access_log off;
  client_body_temp_path $RUN/client_body;
  fastcgi_temp_path $RUN/fastcgi;
  proxy_temp_path $RUN/proxy;
  uwsgi_temp_path $RUN/uwsgi;
  scgi_temp_path $RUN/scgi;
  server {
    listen 127.0.0.1:$PORT;
    root $SITE;
    location / {
      include /etc/nginx/fastcgi_params;
      fastcgi_param PATH_INFO "";
      fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
      fastcgi_pass 127.0.0.1:$FCGI_PORT;
    }
  }
}
CONF

trap 'kill $(jobs -p) 2>/dev/null; wait' EXIT
trap 'exit 0' INT TERM
fastcgi-mono-server4 /applications=/:"$SITE" /socket=tcp:127.0.0.1:$FCGI_PORT > "$RUN/mono.log" 2>&1 &
nginx -c "$RUN/nginx.conf" -p "$RUN" &
echo "Serving http://127.0.0.1:$PORT/NS/UTIEntryForm.aspx?Pt_No=...&IpNo=...&DoCode=..."
echo "Sign in first (stand-in): http://127.0.0.1:$PORT/SignIn.aspx?UserCode=U01&HoCode=H01&Pt_No=P0001&IpNo=IP0001&DoCode=D01"
wait
