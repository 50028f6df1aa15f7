#!/usr/bin/env bash
# Builds every project and runs the VB xunit tests under Mono, against a private PostgreSQL
# cluster and a copy of the web root served as ./start.sh serves it (same ports: stop the site
# first); installs what is missing first.
set -euo pipefail
cd "$(dirname "$0")"
. scripts/services.sh
install_missing mono:mono-complete fastcgi-mono-server4:mono-fastcgi-server4 /usr/sbin/nginx:nginx-light \
  /usr/lib/postgresql:postgresql curl:curl
dotnet build tests/App.Tests.vbproj -nologo -v q
dotnet build stubs/WsHelpDesk/WsHelpDesk.vbproj -nologo -v q
trap 'stop_site; stop_helpdesk; stop_db; rm -rf "$run"' EXIT
run=$(mktemp -d) && chmod 755 "$run"
start_db "$run/pgdata" tests/App.config
psql -q -h 127.0.0.1 -p "$db_port" -U postgres -d bank -v ON_ERROR_STOP=1 -f tests/Site/seed.sql
cp -r src "$run/www" && cp tests/Site/*.aspx "$run/www/" && cp tests/bin/*.dll "$run/www/bin/"
start_helpdesk "$run"
start_site "$run/www" "$run"
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
TEST_RUN_DIR=$run mono "$runner" tests/bin/App.Tests.dll | tee "$run/out" || true
summary=$(grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' "$run/out" || true)
[ -n "$summary" ] || { echo "0 passed, 1 failed (the test run did not finish)"; exit 1; }
set -- $(echo "$summary" | grep -oE '[0-9]+')
echo "$(($1 - $2 - $3 - $4)) passed, $(($2 + $3)) failed"
[ $(($2 + $3)) -eq 0 ]
