#!/usr/bin/env bash
# Starts/stops the SQL Server stand-in (this folder) and the private PostgreSQL 15 cluster behind it.
# Usage: sqlserver.sh start|stop   Settings (env): SQLSTANDIN_PORT (1433), PGPORT (55432), SQLSTANDIN_STATE (state folder).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
state=${SQLSTANDIN_STATE:-${TMPDIR:-/tmp}/sqlstandin}
pgbin=/usr/lib/postgresql/15/bin
pgport=${PGPORT:-55432}
port=${SQLSTANDIN_PORT:-1433}
aspg() { if [ "$(id -u)" = 0 ]; then runuser -u postgres -- "$@"; else "$@"; fi; }

stop() {
  if [ -f "$state/standin.pid" ]; then kill "$(cat "$state/standin.pid")" 2>/dev/null || true; rm -f "$state/standin.pid"; fi
  if [ -f "$state/pg/data/postmaster.pid" ]; then aspg "$pgbin/pg_ctl" -D "$state/pg/data" -m fast -w stop >/dev/null || true; fi
  rm -rf "$state"
}

start() {
  stop
  mkdir -p "$state/pg"
  [ "$(id -u)" = 0 ] && chown postgres: "$state/pg"
  aspg "$pgbin/initdb" -D "$state/pg/data" -U postgres --auth=trust -E UTF8 --locale=C.UTF-8 >"$state/initdb.log"
  aspg "$pgbin/pg_ctl" -D "$state/pg/data" -l "$state/pg/server.log" -w start \
    -o "-p $pgport -k $state/pg -c listen_addresses=127.0.0.1 -c datestyle='iso, mdy' -c search_path='public,tsql' -c max_connections=300 -c fsync=off -c synchronous_commit=off -c full_page_writes=off" >/dev/null
  dotnet build "$here/SqlServer.vbproj" -c Release -o "$state/bin" -nologo -v q >"$state/build.log" || { cat "$state/build.log"; exit 1; }
  PGHOST=127.0.0.1 PGPORT=$pgport PGUSER=postgres SQLSTANDIN_PORT=$port \
    nohup dotnet "$state/bin/SqlServer.dll" >"$state/standin.log" 2>&1 &
  echo $! >"$state/standin.pid"
  for _ in $(seq 120); do
    if (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; then echo "SQL Server stand-in on 127.0.0.1,$port (PostgreSQL on $pgport, state $state)"; return; fi
    kill -0 "$(cat "$state/standin.pid")" 2>/dev/null || break
    sleep 0.5
  done
  cat "$state/standin.log"; echo "stand-in did not start" >&2; exit 1
}

case "${1:-}" in start) start ;; stop) stop ;; *) echo "usage: $0 start|stop" >&2; exit 2 ;; esac
