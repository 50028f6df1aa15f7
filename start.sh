#!/usr/bin/env bash
# Builds and starts the whole site on http://127.0.0.1:8080/: PostgreSQL (its database kept in a
# folder of this checkout's under /var/lib/postgresql, which user postgres reaches), the help-desk
# stand-in, fastcgi-mono-server4 and nginx; runs until interrupted, then stops what it started.
set -euo pipefail
cd "$(dirname "$0")"
. scripts/services.sh
install_missing mono:mono-complete fastcgi-mono-server4:mono-fastcgi-server4 /usr/sbin/nginx:nginx-light \
  /usr/lib/postgresql:postgresql curl:curl
dotnet build src/App.vbproj -nologo -v q
dotnet build stubs/WsHelpDesk/WsHelpDesk.vbproj -nologo -v q
trap 'stop_site; stop_helpdesk; stop_db' EXIT
trap 'exit 0' INT TERM
mkdir -p run
start_db "/var/lib/postgresql/bank-$(printf '%s' "$PWD" | md5sum | cut -c1-12)" src/Web.config
start_helpdesk "$PWD/run"
start_site "$PWD/src" "$PWD/run"
echo "The site runs on http://127.0.0.1:8080/ (Ctrl+C stops it); its database is kept in $db_dir."
wait
