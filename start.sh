#!/usr/bin/env bash
# Starts the internal PO print page: PostgreSQL with the shop databases (schema and sample order
# from src/App_Data/Shopaid.sql), the site's build, the FastCGI Mono server and nginx. Running it
# again stops the servers it started before and starts afresh.
set -euo pipefail
root="$(cd "$(dirname "$0")" && pwd)"
run="$root/.run"
url="http://127.0.0.1:8080/shopaid/internalpopages/ShowBraveTro.aspx"
mkdir -p "$run/tmp"

# PostgreSQL, its role and the two databases of Web.config, each loaded afresh.
read -r version cluster status < <(pg_lsclusters --no-header | awk '{print $1, $2, $4}' | head -n 1)
[ "$status" = online ] || pg_ctlcluster "$version" "$cluster" start
psql_admin() { runuser -u postgres -- psql -X -q -v ON_ERROR_STOP=1 "$@"; }
[ "$(psql_admin -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'shopaid'")" = 1 ] ||
    psql_admin -c "CREATE ROLE shopaid LOGIN PASSWORD 'shopaid'"
for db in shopaid shopaidcarrybag; do
    [ "$(psql_admin -tAc "SELECT 1 FROM pg_database WHERE datname = '$db'")" = 1 ] ||
        psql_admin -c "CREATE DATABASE $db OWNER shopaid"
    PGPASSWORD=shopaid psql -X -q -v ON_ERROR_STOP=1 -h localhost -U shopaid -d "$db" \
        -c "SET client_min_messages = warning" -f "$root/src/App_Data/Shopaid.sql"
done

dotnet build "$root/src/FennorenPOTransaction.vbproj" -nologo -v quiet

# The servers started last time, if any.
if [ -f "$run/fastcgi.pid" ]; then kill "$(cat "$run/fastcgi.pid")" 2>/dev/null || true; fi
if [ -f "$run/nginx.pid" ]; then kill "$(cat "$run/nginx.pid")" 2>/dev/null || true; fi
sleep 1

export MONO_IOMAP=all
nohup fastcgi-mono-server4 /applications=/shopaid/internalpopages:"$root/src" \
    /socket=tcp:127.0.0.1:9081 > "$run/fastcgi.log" 2>&1 < /dev/null &
echo $! > "$run/fastcgi.pid"
nginx -p "$run/" -c "$root/host/nginx.conf"

# The first request compiles the page's markup; wait for it.
for _ in $(seq 1 60); do
    if curl -sf -o /dev/null "$url"; then echo "$url"; exit 0; fi
    sleep 2
done
echo "start.sh: the page did not answer at $url; see $run/" >&2
exit 1
