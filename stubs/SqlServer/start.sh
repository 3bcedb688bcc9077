#!/usr/bin/env bash
# Stand-in for Microsoft SQL Server: starts a private PostgreSQL cluster (Debian's postgresql, as user postgres,
# 127.0.0.1:5433, data under /tmp) and the TDS stand-in SqlServerStandIn on 127.0.0.1:1433, which creates
# CashManagerDB from src/Database/CashManagerDB.sql when missing.
#   start.sh          start both (nothing to do when already running)
#   start.sh --fresh  stop both, start again with a new empty cluster (a fresh CashManagerDB)
#   start.sh --stop   stop both
set -euo pipefail
HERE=$(cd "$(dirname "$0")" && pwd)
REPO=$(cd "$HERE/../.." && pwd)
DATA=${SQLSTANDIN_DATA:-/tmp/sqlstandin-pg}
PGPORT=${SQLSTANDIN_PGPORT:-5433}
PORT=${SQLSTANDIN_PORT:-1433}
PIDFILE=/tmp/sqlstandin-$PORT.pid
LOG=${SQLSTANDIN_LOG:-/tmp/sqlstandin.log}
PGBIN=$(ls -d /usr/lib/postgresql/*/bin | sort -V | tail -1)

as_postgres() { if [ "$(id -u)" = 0 ]; then (cd /tmp && runuser -u postgres -- "$@"); else "$@"; fi; }
listening() { (exec 3<>"/dev/tcp/127.0.0.1/$PORT") 2>/dev/null; }

stop_standin() {
  if [ -f "$PIDFILE" ]; then kill "$(cat "$PIDFILE")" 2>/dev/null && sleep 0.5 || true; rm -f "$PIDFILE"; fi
}
stop() {
  stop_standin
  if [ -f "$DATA/postmaster.pid" ]; then as_postgres "$PGBIN/pg_ctl" -D "$DATA" -m fast -w stop >/dev/null || true; fi
}

case "${1:-}" in
  --stop) stop; exit 0 ;;
  --fresh) stop; rm -rf "$DATA" ;;
  *) if [ -f "$PIDFILE" ] && kill -0 "$(cat "$PIDFILE")" 2>/dev/null && listening; then exit 0; fi ;;
esac

# PostgreSQL: loopback only, trust authentication (nothing but this machine reaches it).
if [ ! -f "$DATA/PG_VERSION" ]; then
  mkdir -p "$DATA"
  if [ "$(id -u)" = 0 ]; then chown postgres:postgres "$DATA"; fi
  as_postgres "$PGBIN/initdb" -D "$DATA" -U postgres -E UTF8 --locale=C.UTF-8 --auth=trust >/dev/null
fi
if ! as_postgres "$PGBIN/pg_ctl" -D "$DATA" status >/dev/null 2>&1; then
  as_postgres "$PGBIN/pg_ctl" -D "$DATA" -l "$DATA/postgres.log" -w \
    -o "-p $PGPORT -c listen_addresses=127.0.0.1 -k /tmp" start >/dev/null
fi

# The stand-in: build, start in the background, wait for its port.
OUT=$HERE/bin/Release/net10.0
if [ -n "${CM_BUILD_DIR:-}" ]; then OUT=$CM_BUILD_DIR/SqlServer/bin/Release/net10.0; fi
if ! dotnet build "$HERE/SqlServer.vbproj" -c Release -nologo -v q >/tmp/sqlstandin-build.log 2>&1; then
  tail -30 /tmp/sqlstandin-build.log >&2; exit 1
fi
stop_standin
SQLSTANDIN_PORT=$PORT SQLSTANDIN_PG="Host=127.0.0.1;Port=$PGPORT;Username=postgres;Database=postgres" \
  nohup dotnet "$OUT/SqlServerStandIn.dll" "$REPO/src/Database/CashManagerDB.sql" >>"$LOG" 2>&1 &
echo $! >"$PIDFILE"
for _ in $(seq 1 240); do
  if listening; then exit 0; fi
  if ! kill -0 "$(cat "$PIDFILE")" 2>/dev/null; then break; fi
  sleep 0.5
done
echo "SQL Server stand-in did not start; see $LOG" >&2
tail -20 "$LOG" >&2
exit 1
