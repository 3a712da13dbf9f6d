#!/usr/bin/env bash
# Starts or stops the services the editor and the tests use, all on 127.0.0.1:
#   the SQL Server stand-in (stubs/SqlServer, port 1433, databases fresh in run/db on each start),
#   nginx (port 8080, host/nginx.conf) in front of mono-fastcgi-server4 (port 9000) hosting WebContentWebService
#   and, under /example, the example web site (examples/WebSite, its cache folder Contents/ cleared on each start),
#   the mail sink (python3-aiosmtpd, port 2525, mail kept as a Maildir in run/mail).
# Builds nothing: build the solution first (dotnet build WebContent.sln).
# Usage: scripts/services.sh start|stop
set -uo pipefail
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
RUN="$ROOT/run"
SITE="$ROOT/WebContentWebService/src"
export MONO_IOMAP=all
export USERPROFILE="${USERPROFILE:-$HOME}"

stop_pid() { # name pidfile
    local pid
    [ -f "$2" ] || return 0
    pid=$(cat "$2" 2>/dev/null)
    if [ -n "$pid" ] && kill -0 "$pid" 2>/dev/null; then
        kill "$pid" 2>/dev/null
        for _ in $(seq 50); do kill -0 "$pid" 2>/dev/null || break; sleep 0.1; done
        kill -0 "$pid" 2>/dev/null && kill -9 "$pid" 2>/dev/null
        echo "stopped $1 ($pid)"
    fi
    rm -f "$2"
}

wait_port() { # name port seconds pidfile
    for _ in $(seq $(($3 * 5))); do
        (exec 3<>/dev/tcp/127.0.0.1/"$2") 2>/dev/null && { echo "$1 answers on 127.0.0.1:$2"; return 0; }
        kill -0 "$(cat "$4")" 2>/dev/null || break
        sleep 0.2
    done
    echo "$1 does not answer on 127.0.0.1:$2" >&2; return 1
}

wait_http() { # name url seconds
    local code
    for _ in $(seq "$3"); do
        code=$(curl -s -o /dev/null -w '%{http_code}' "$2")
        [ "$code" = 200 ] && { echo "$1 answers at $2"; return 0; }
        sleep 1
    done
    echo "$1 does not answer at $2 (HTTP $code)" >&2; return 1
}

stop() {
    stop_pid "mail sink" "$RUN/smtp.pid"
    stop_pid "fastcgi-mono-server4" "$RUN/fastcgi.pid"
    stop_pid "nginx" "$RUN/nginx.pid"
    stop_pid "SQL Server stand-in" "$RUN/sqlserver.pid"
}

start() {
    stop
    rm -rf "$RUN/db" "$RUN/mail" "$ROOT/examples/WebSite/Contents"
    mkdir -p "$RUN/db" "$RUN/nginx-tmp"
    local rc=0

    mono "$ROOT/stubs/SqlServer/bin/Debug/net48/SqlServer.exe" "$RUN/db" "$ROOT/WebContentDBLib/sql" 1433 \
        >"$RUN/sqlserver.log" 2>&1 &
    echo $! >"$RUN/sqlserver.pid"

    /usr/bin/python3 -m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox "$RUN/mail" >"$RUN/smtp.log" 2>&1 &
    echo $! >"$RUN/smtp.pid"

    fastcgi-mono-server4 /applications=/:"$SITE/",/example:"$ROOT/examples/WebSite/" /socket=tcp:127.0.0.1:9000 \
        /logfile="$RUN/fastcgi.log" /loglevels=Standard >"$RUN/fastcgi.out" 2>&1 &
    echo $! >"$RUN/fastcgi.pid"

    nginx -p "$ROOT/" -c "$ROOT/host/nginx.conf" || rc=1

    wait_port "SQL Server stand-in" 1433 60 "$RUN/sqlserver.pid" || rc=1
    wait_port "mail sink" 2525 30 "$RUN/smtp.pid" || rc=1
    wait_port "fastcgi-mono-server4" 9000 30 "$RUN/fastcgi.pid" || rc=1
    wait_http "nginx" "http://127.0.0.1:8080/update/VersionInfo.xml" 10 || rc=1
    wait_http "web service" "http://127.0.0.1:8080/WebContentWebService.asmx" 120 || rc=1
    [ $rc = 0 ] || echo "see the logs in $RUN" >&2
    return $rc
}

case "${1:-}" in
    start) start ;;
    stop) stop ;;
    *) echo "usage: $0 start|stop" >&2; exit 2 ;;
esac
