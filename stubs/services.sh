#!/bin/bash
# Starts (or stops) what PelreTec talks to on this machine:
#  - MariaDB on 127.0.0.1:3306 with its own data folder, user pelretec/pelretec, and the central
#    databases kadinternet and dalretro loaded fresh from src/Database/*.sql;
#  - the web-service stand-in (stubs/DalreTroService, host program DalreTroHost under Mono) on
#    http://localhost:8085/DalreTro.asmx.
# Usage: bash stubs/services.sh start|stop
set -e
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
BASE=/tmp/pelretec-mariadb
DATA="$BASE/data"
SOCK="$BASE/mysqld.sock"
PIDFILE="$BASE/mysqld.pid"
HOSTPID="$BASE/dalretrohost.pid"
HOSTDIR="$ROOT/stubs/DalreTroService"
URL=http://localhost:8085/DalreTro.asmx

db_up() { mariadb -uroot --socket="$SOCK" -e "SELECT 1" >/dev/null 2>&1; }
host_up() {
    local status
    { exec 3<>/dev/tcp/127.0.0.1/8085; } 2>/dev/null || return 1
    printf 'GET /DalreTro.asmx HTTP/1.0\r\nHost: localhost:8085\r\n\r\n' >&3
    read -r -t 60 status <&3
    exec 3<&-
    [[ "$status" == *" 200 "* ]]
}

start_db() {
    mkdir -p "$BASE"
    if ! db_up; then
        if [ ! -d "$DATA/mysql" ]; then
            mariadb-install-db --user=root --datadir="$DATA" --auth-root-authentication-method=socket >"$BASE/install.log" 2>&1
        fi
        # NO_NULL_COLLATION_IDS: MySql.Data 6.9 reads every collation's id and fails on the NULL ones.
        mariadbd --user=root --datadir="$DATA" --socket="$SOCK" --pid-file="$PIDFILE" \
            --port=3306 --bind-address=127.0.0.1 --skip-name-resolve \
            --old-mode=NO_NULL_COLLATION_IDS --character-set-server=utf8mb4 --collation-server=utf8mb4_general_ci \
            --log-error="$BASE/mysqld.err" >/dev/null 2>&1 &
        for i in $(seq 1 60); do db_up && break; sleep 1; done
        db_up || { echo "MariaDB did not start, see $BASE/mysqld.err" >&2; exit 1; }
    fi
    mariadb -uroot --socket="$SOCK" --default-character-set=utf8mb4 < "$ROOT/src/Database/kadinternet.sql"
    mariadb -uroot --socket="$SOCK" --default-character-set=utf8mb4 < "$ROOT/src/Database/dalretro.sql"
    mariadb -uroot --socket="$SOCK" -e "
        CREATE USER IF NOT EXISTS 'pelretec'@'localhost' IDENTIFIED BY 'pelretec';
        CREATE USER IF NOT EXISTS 'pelretec'@'127.0.0.1' IDENTIFIED BY 'pelretec';
        GRANT ALL ON kadinternet.* TO 'pelretec'@'localhost', 'pelretec'@'127.0.0.1';
        GRANT ALL ON dalretro.* TO 'pelretec'@'localhost', 'pelretec'@'127.0.0.1';
        FLUSH PRIVILEGES;"
}

start_host() {
    if host_up; then return; fi
    (cd "$HOSTDIR" && dotnet build -v q -nologo DalreTroHost.vbproj >"$BASE/host-build.log" 2>&1) \
        || { echo "The service host did not build, see $BASE/host-build.log" >&2; exit 1; }
    (cd "$HOSTDIR" || exit 1; MONO_IOMAP=all nohup mono bin/DalreTroHost.exe 8085 >"$BASE/host.log" 2>&1 & echo $! >"$HOSTPID")
    for i in $(seq 1 60); do host_up && break; sleep 1; done
    host_up || { echo "The service host did not answer, see $BASE/host.log" >&2; exit 1; }
}

stop_all() {
    if [ -f "$HOSTPID" ]; then
        kill "$(cat "$HOSTPID")" 2>/dev/null || true
        rm -f "$HOSTPID"
    fi
    if [ -f "$PIDFILE" ]; then
        kill "$(cat "$PIDFILE")" 2>/dev/null || true
        for i in $(seq 1 30); do [ -f "$PIDFILE" ] || break; sleep 1; done
    fi
}

case "$1" in
    start) start_db; start_host; echo "MariaDB on 127.0.0.1:3306 and the service on $URL are up" ;;
    stop) stop_all ;;
    *) echo "Usage: $0 start|stop" >&2; exit 2 ;;
esac
