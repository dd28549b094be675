#!/bin/bash
# Installs what is missing, builds the site and starts it on 127.0.0.1: PostgreSQL with the schema,
# fastcgi-mono-server4 with the site, nginx in front. Run as root. "./start.sh stop" stops them.
set -euo pipefail
cd "$(dirname "$0")"
ROOT=$(pwd)
RUN=/tmp/patientapp
PG=/usr/lib/postgresql/15/bin
PG_PORT=5433 MONO_PORT=9100 WEB_PORT=8080

# Ends the processes whose command line holds $1, and waits until they are gone.
end() {
    pkill ${2:-} -f "$1" || true
    while pgrep -f "$1" >/dev/null; do sleep 0.2; done
}
stop() {
    end "nginx -c $RUN/nginx.conf"
    end "fastcgi-mono-server4.exe .*/socket=tcp:127.0.0.1:$MONO_PORT"
    end "bin/postgres -D $RUN/pgdata" -INT
    rm -f $RUN/pgdata/postmaster.pid
}
if [ "${1:-}" = stop ]; then stop; exit 0; fi

missing=()
for p in mono-complete mono-fastcgi-server4 nginx-light libjs-jquery llvm; do
    dpkg-query -W -f '${Status}' $p 2>/dev/null | grep -q "ok installed" || missing+=($p)
done
if [ ${#missing[@]} -gt 0 ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y "${missing[@]}"
fi

dotnet build src/App.vbproj -c Release -o site/bin
mkdir -p site/js
cp /usr/share/javascript/jquery/jquery.min.js site/js/

stop
mkdir -p $RUN
chown postgres $RUN
[ -f $RUN/pgdata/PG_VERSION ] || su postgres -c "$PG/initdb -D $RUN/pgdata -A trust -U postgres" >/dev/null
su postgres -c "$PG/pg_ctl -D $RUN/pgdata -l $RUN/postgres.log -w start -o '-p $PG_PORT -k $RUN -c listen_addresses=127.0.0.1'" >/dev/null
export PGHOST=127.0.0.1 PGPORT=$PG_PORT PGUSER=postgres PGOPTIONS=--client-min-messages=warning
psql -d postgres -tAc "SELECT 1 FROM pg_database WHERE datname = 'patientapp'" | grep -q 1 || createdb patientapp
psql -d patientapp -q -v ON_ERROR_STOP=1 -f src/schema.sql

nohup fastcgi-mono-server4 /applications=/:$ROOT/site/ /socket=tcp:127.0.0.1:$MONO_PORT >$RUN/mono.log 2>&1 &

cat >$RUN/nginx.conf <<CONF
user root;
pid $RUN/nginx.pid;
error_log $RUN/nginx-error.log;
events {}
http {
    access_log off;
    server {
        listen 127.0.0.1:$WEB_PORT;
        root $ROOT/site;
        location / {
            include /etc/nginx/fastcgi_params;
            fastcgi_param SCRIPT_FILENAME \$document_root\$fastcgi_script_name;
            fastcgi_param PATH_INFO "";
            fastcgi_pass 127.0.0.1:$MONO_PORT;
        }
    }
}
CONF
nginx -c $RUN/nginx.conf

URL=http://127.0.0.1:$WEB_PORT/PP/PatientAppSettings.aspx
for i in $(seq 60); do
    curl -sf -o /dev/null $URL && break
    sleep 1
done
curl -sf -o /dev/null $URL
echo "Patient App Settings: $URL"
