#!/usr/bin/env bash
# bash run.sh test   builds the program and its tests and runs them all
# bash run.sh start  builds and starts the program (Form1) on $DISPLAY
# Both start the private MariaDB server first where it isn't running (as root; its files in .db/).
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
data=$root/.db
socket=$data/run/mysqld.sock
sql() { mariadb --socket="$socket" -uroot "$@"; }

start_database() {
    if ! mariadb-admin --socket="$socket" -uroot ping >/dev/null 2>&1; then
        mkdir -p "$data/data" "$data/run"
        chown mysql:mysql "$data/data" "$data/run"
        [ -d "$data/data/mysql" ] || mariadb-install-db --user=mysql --datadir="$data/data" \
            --auth-root-authentication-method=socket --skip-test-db >"$data/run/install.log" 2>&1
        setsid mariadbd --no-defaults --user=mysql --datadir="$data/data" --bind-address=127.0.0.1 \
            --port=3306 --socket="$socket" --pid-file="$data/run/mysqld.pid" \
            --log-error="$data/run/error.log" </dev/null >/dev/null 2>&1 &
        for _ in $(seq 60); do
            mariadb-admin --socket="$socket" -uroot ping >/dev/null 2>&1 && break
            sleep 0.5
        done
    fi
    sql -e "CREATE DATABASE IF NOT EXISTS db_Test;
        CREATE USER IF NOT EXISTS 'db_Test'@'localhost' IDENTIFIED BY 'db_Test';
        GRANT ALL ON db_Test.* TO 'db_Test'@'localhost';"
    sql db_Test < "$root/src/db_Test.sql"
}

start_display() {
    [ -n "${DISPLAY:-}" ] && return
    local n=99
    while [ -e /tmp/.X11-unix/X$n ]; do n=$((n + 1)); done
    Xvfb :$n -screen 0 1024x768x24 -nolisten tcp >/dev/null 2>&1 &
    trap "kill $!" EXIT
    for _ in $(seq 50); do [ -S /tmp/.X11-unix/X$n ] && break; sleep 0.2; done
    export DISPLAY=:$n
}

start_database
case "${1:-}" in
    test)
        dotnet build "$root/tests/WindowsApplicationTest.Tests.vbproj" -nologo -v quiet
        start_display
        out=$root/tests/bin/Debug/net48
        status=0
        packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
        mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
            "$out/WindowsApplicationTest.Tests.dll" -xml "$out/TestResults.xml" -noshadow -parallel none || status=$?
        sed -n 's/.*<assembly [^>]* passed="\([0-9]*\)" failed="\([0-9]*\)".*/\1 passed, \2 failed/p' "$out/TestResults.xml"
        exit $status ;;
    start)
        dotnet build "$root/src/WindowsApplicationTest.vbproj" -nologo -v quiet
        exec mono "$root/src/bin/Debug/net48/WindowsApplicationTest.exe" ;;
    *)
        echo "usage: bash run.sh test|start" >&2
        exit 2 ;;
esac
