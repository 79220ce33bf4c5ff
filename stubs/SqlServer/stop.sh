#!/bin/bash
# Stops the stand-in for Microsoft SQL Server started by start.sh (same PGPORT / SQLPORT),
# and its PostgreSQL cluster unless --keep-pg is given.
HERE="$(cd "$(dirname "$0")" && pwd)"
REPO="$(cd "$HERE/../.." && pwd)"
PGPORT="${PGPORT:-54330}"
SQLPORT="${SQLPORT:-14330}"
RUN="$REPO/.pgdata"
DATA="$RUN/pg$PGPORT"
# the postgres user must reach the data directory; where it cannot (a repo under /root), use the temp folder
if [ "$(id -u)" = 0 ] && id postgres >/dev/null 2>&1 && ! (cd / && runuser -u postgres -- test -x "$REPO"); then
    DATA="${TMPDIR:-/tmp}/sytevo-pg$PGPORT"
fi

PIDFILE="$RUN/sqlserver$SQLPORT.pid"
if [ -f "$PIDFILE" ]; then
    PID="$(cat "$PIDFILE")"
    if kill "$PID" 2>/dev/null; then
        for _ in $(seq 1 50); do kill -0 "$PID" 2>/dev/null || break; sleep 0.1; done
    fi
    rm -f "$PIDFILE"
fi
[ "$1" = "--keep-pg" ] && exit 0
if [ -f "$DATA/postmaster.pid" ]; then
    PGBIN="$(dirname "$(ls /usr/lib/postgresql/*/bin/pg_ctl | sort -V | tail -1)")"
    if [ "$(id -u)" = 0 ]; then
        (cd / && runuser -u postgres -- "$PGBIN/pg_ctl" -D "$DATA" -m fast -w stop >/dev/null)
    else
        "$PGBIN/pg_ctl" -D "$DATA" -m fast -w stop >/dev/null
    fi
fi
exit 0
