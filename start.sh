#!/bin/bash
# Builds the site, creates its database from the schema if it is missing, and serves src/ with
# fastcgi-mono-server4 behind nginx on 127.0.0.1:$PORT (default 8090), with pwsh from .tools on the PATH.
# SITE names another site folder (default src/); NO_BUILD=1 skips the build.
set -euo pipefail
cd "$(dirname "$0")"
PORT="${PORT:-8090}"
SITE="${SITE:-$PWD/src}"
[ -n "${NO_BUILD:-}" ] || dotnet build src
[ -f "$SITE/App_Data/app.db" ] || sqlite3 "$SITE/App_Data/app.db" < "$SITE/App_Data/schema.sql"
RUN="$(mktemp -d)"
cat > "$RUN/nginx.conf" <<CONF
user $(id -un);
pid $RUN/nginx.pid;
events {}
http {
    access_log off;
    client_body_temp_path $RUN;
    fastcgi_temp_path $RUN;
    server {
        listen 127.0.0.1:$PORT;
        location /error/ {
            root $SITE;
            types { text/html aspx; }
        }
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME $SITE\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
            fastcgi_pass unix:$RUN/fcgi.sock;
        }
    }
}
CONF
export PATH="$PWD/.tools:$PATH" MONO_IOMAP=all
trap 'kill $(jobs -p) 2>/dev/null; rm -rf "$RUN"' EXIT
nginx -c "$RUN/nginx.conf" -p "$RUN" -e stderr -g 'daemon off;' &
fastcgi-mono-server4 /applications=/:"$SITE" /socket=unix:"$RUN/fcgi.sock" &
echo "Serving $SITE on http://127.0.0.1:$PORT/"
wait
