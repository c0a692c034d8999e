#!/usr/bin/env bash
# CytaTra: one command for the tests, one to start the program.
#   ./run.sh test    build everything, start MariaDB and the SQL Server stand-in, run the tests under Xvfb
#   ./run.sh start   build, start MariaDB and the stand-in, start the program (current X display, or Xvfb)
set -euo pipefail
cd "$(dirname "$0")"
export LANG=fr_FR.UTF-8 MONO_IOMAP=all DOTNET_CLI_TELEMETRY_OPTOUT=1 DOTNET_NOLOGO=1
need=()
command -v mono >/dev/null || need+=(mono-complete)
command -v xvfb-run >/dev/null || need+=(xvfb xauth)
command -v mariadbd >/dev/null || [ -x /usr/sbin/mariadbd ] || need+=(mariadb-server)
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq && DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
trap 'bash stubs/SqlServer/db.sh stop >/dev/null 2>&1 || true' EXIT
case "${1:-}" in
test)
    dotnet build tests/CytaTra.Tests/CytaTra.Tests.vbproj -c Debug
    bash stubs/SqlServer/db.sh start
    log=$(mktemp) rc=0
    DOTNET_CLI_UI_LANGUAGE=en xvfb-run -a -e /dev/stderr -s "-screen 0 1600x1000x24" \
        dotnet test tests/CytaTra.Tests/CytaTra.Tests.vbproj --no-build -c Debug | tee "$log" || rc=$?
    sed -nE 's/.*Failed: +([0-9]+), Passed: +([0-9]+).*/\2 passed, \1 failed/p' "$log"
    exit $rc
    ;;
start)
    dotnet build src/CytaTra.vbproj -c Debug
    bash stubs/SqlServer/db.sh start
    exe=src/bin/Debug/net48/CytaTra.exe
    if [ -n "${DISPLAY:-}" ]; then mono "$exe"; else xvfb-run -a -s "-screen 0 1600x1000x24" mono "$exe"; fi
    ;;
*)
    echo "usage: $0 test|start" >&2; exit 2 ;;
esac
