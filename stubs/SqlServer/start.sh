#!/bin/bash
# Starts the stand-in for Microsoft SQL Server: a PostgreSQL cluster of its own on 127.0.0.1 and the small
# TDS server (stubs/SqlServer) in front of it. Idempotent: run it again and it ends in the same state.
# Ports: PGPORT (default 54330) for PostgreSQL, SQLPORT (default 14330) for the TDS server.
# The database sytevo is made anew each time from prelude.sql, db/SYTEVO.sql and seed.sql.
set -e
HERE="$(cd "$(dirname "$0")" && pwd)"
REPO="$(cd "$HERE/../.." && pwd)"
PGPORT="${PGPORT:-54330}"
SQLPORT="${SQLPORT:-14330}"
RUN="$REPO/.pgdata"

# What a new machine lacks: PostgreSQL for the stand-in, Mono for the program it serves.
need=()
command -v mono >/dev/null || need+=(mono-complete)
ls /usr/lib/postgresql/*/bin/initdb >/dev/null 2>&1 || need+=(postgresql)
if [ ${#need[@]} -gt 0 ]; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y "${need[@]}"
fi
PGBIN="$(dirname "$(ls /usr/lib/postgresql/*/bin/initdb | sort -V | tail -1)")"
DATA="$RUN/pg$PGPORT"
# the postgres user must reach the data directory; where it cannot (a repo under /root), use the temp folder
if [ "$(id -u)" = 0 ] && id postgres >/dev/null 2>&1 && ! (cd / && runuser -u postgres -- test -x "$REPO"); then
    DATA="${TMPDIR:-/tmp}/sytevo-pg$PGPORT"
fi

# PostgreSQL refuses to run as root: run its tools as the postgres user then.
as_pg() { if [ "$(id -u)" = 0 ]; then (cd / && runuser -u postgres -- "$@"); else "$@"; fi; }

mkdir -p "$RUN"
chmod 755 "$RUN"
if [ ! -f "$DATA/PG_VERSION" ]; then
    mkdir -p "$DATA"
    [ "$(id -u)" = 0 ] && chown postgres: "$DATA"
    chmod 700 "$DATA"
    as_pg "$PGBIN/initdb" -D "$DATA" -A trust -U postgres -E UTF8 --locale=C.UTF-8 >"$RUN/initdb.log"
    cat >>"$DATA/postgresql.conf" <<CONF
listen_addresses = '127.0.0.1'
port = $PGPORT
unix_socket_directories = ''
CONF
fi
if ! as_pg "$PGBIN/pg_ctl" -D "$DATA" status >/dev/null 2>&1; then
    as_pg "$PGBIN/pg_ctl" -D "$DATA" -l "$DATA/pg.log" -w start >/dev/null
fi

# The stand-in goes down while its database is made anew.
"$HERE/stop.sh" --keep-pg

PSQL=(env PGOPTIONS=-cclient_min_messages=warning "$PGBIN/psql" -X -q -h 127.0.0.1 -p "$PGPORT" -U postgres -v ON_ERROR_STOP=1)
"${PSQL[@]}" -d postgres -c "DROP DATABASE IF EXISTS sytevo WITH (FORCE)" -c "CREATE DATABASE sytevo"
FILES=(-f "$HERE/prelude.sql")
[ -f "$REPO/db/SYTEVO.sql" ] && FILES+=(-f "$REPO/db/SYTEVO.sql")
[ -f "$HERE/seed.sql" ] && FILES+=(-f "$HERE/seed.sql")
"${PSQL[@]}" -d sytevo "${FILES[@]}" >"$RUN/load.log"

dotnet build -c Release -v q -nologo "$HERE/SqlServer.vbproj" >"$RUN/build.log" || { cat "$RUN/build.log"; exit 1; }
nohup dotnet "$HERE/bin/Release/net10.0/SqlServer.dll" "$SQLPORT" \
    "Host=127.0.0.1;Port=$PGPORT;Database=sytevo;Username=postgres" >"$RUN/sqlserver$SQLPORT.log" 2>&1 &
echo $! >"$RUN/sqlserver$SQLPORT.pid"
for _ in $(seq 1 150); do
    if (exec 3<>"/dev/tcp/127.0.0.1/$SQLPORT") 2>/dev/null; then
        echo "SQL Server stand-in on 127.0.0.1,$SQLPORT; PostgreSQL on 127.0.0.1:$PGPORT"
        exit 0
    fi
    kill -0 "$(cat "$RUN/sqlserver$SQLPORT.pid")" 2>/dev/null || break
    sleep 0.2
done
echo "the SQL Server stand-in did not start:" >&2
cat "$RUN/sqlserver$SQLPORT.log" >&2
exit 1
