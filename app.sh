#!/usr/bin/env bash
# build | start | stop | test  (see README.md)
set -euo pipefail
ROOT=$(cd "$(dirname "$0")" && pwd)
RUN=$ROOT/run
SITE=$ROOT/web
export MONO_IOMAP=all

build() {
    for p in src/App.vbproj stubs/SqlServer/SqlServer.vbproj stubs/Heartbeat/Heartbeat.vbproj tests/Tests.vbproj; do
        if [ -f "$ROOT/$p" ]; then dotnet build "$ROOT/$p" -c Release -nologo -v q; fi
    done
    mkdir -p "$SITE/bin"
    cp "$ROOT"/src/bin/Release/net48/*.dll "$ROOT"/stubs/Heartbeat/bin/Release/net48/HeartbeatStandIn.exe "$ROOT"/stubs/Heartbeat/bin/Release/net48/accounts.txt "$SITE/bin/"
}

wait_port() {
    for _ in $(seq 1 300); do (echo > /dev/tcp/127.0.0.1/$1) 2>/dev/null && return 0; sleep 0.2; done
    echo "port $1 did not open" >&2; return 1
}

start() {
    build
    stop 2>/dev/null || true
    mkdir -p "$RUN/tmp"
    mono "$ROOT/stubs/SqlServer/bin/Release/net48/SqlServerStandIn.exe" 14330 "$RUN/app.db" "$ROOT/db/database.sql" > "$RUN/sqlserver.log" 2>&1 &
    echo $! > "$RUN/sqlserver.pid"
    wait_port 14330
    (cd "$SITE" && exec fastcgi-mono-server4 /applications=/:"$SITE" /socket=tcp:127.0.0.1:9001 /printlog=False > "$RUN/fastcgi.log" 2>&1) &
    echo $! > "$RUN/fastcgi.pid"
    wait_port 9001
    sed -e "s#RUN#$RUN#g" -e "s#SITE#$SITE#g" "$SITE/nginx.conf" > "$RUN/nginx.conf"
    nginx -c "$RUN/nginx.conf"
    wait_port 8080
    echo "http://127.0.0.1:8080/passwords/shared/addpassword.aspx?PasswordListID=1"
}

stop() {
    [ -f "$RUN/nginx.pid" ] && kill "$(cat "$RUN/nginx.pid")" 2>/dev/null || true
    for s in fastcgi sqlserver; do
        [ -f "$RUN/$s.pid" ] && kill "$(cat "$RUN/$s.pid")" 2>/dev/null || true
        rm -f "$RUN/$s.pid"
    done
    pkill -f "fastcgi-mono-server4.exe /applications=/:$SITE" 2>/dev/null || true
}

run_tests() {
    start
    trap stop EXIT
    packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
    mono "$(ls -d "$packages"/xunit.runner.console/*/tools/net48 | tail -1)/xunit.console.exe" "$ROOT/tests/bin/Release/net48/Tests.dll" -noshadow | tee "$RUN/tests.log" || true
    python3 - "$RUN/tests.log" <<'PY'
import re, sys
m = re.search(r'Total: (\d+), Errors: \d+, Failed: (\d+), Skipped: (\d+)', open(sys.argv[1]).read())
print(f"{int(m[1]) - int(m[2]) - int(m[3])} passed, {m[2]} failed" if m else "0 passed, 1 failed")
sys.exit(0 if m and m[2] == "0" else 1)
PY
}

case "${1:-}" in
    build|start|stop) "$1" ;;
    test) run_tests ;;
    *) echo "usage: $0 build|start|stop|test" >&2; exit 2 ;;
esac
