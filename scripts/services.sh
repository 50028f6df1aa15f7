# Sourced by test.sh and start.sh: installs the Debian packages they miss and starts and stops
# the services on 127.0.0.1.
sudo=; [ "$(id -u)" -eq 0 ] || sudo=sudo

# install_missing CHECK:PACKAGE ...: installs PACKAGE when the file or command CHECK is missing.
install_missing() {
  local missing=() pair check
  for pair in "$@"; do
    check=${pair%%:*}
    command -v "$check" >/dev/null || [ -e "$check" ] || missing+=("${pair#*:}")
  done
  if [ ${#missing[@]} -gt 0 ]; then
    $sudo apt-get update && $sudo env DEBIAN_FRONTEND=noninteractive apt-get install -y "${missing[@]}"
  fi
}

# as_postgres CMD ...: runs CMD as user postgres, from / (it may not pass through the checkout).
as_postgres() { (cd / && if [ "$(id -u)" -eq 0 ]; then runuser -u postgres -- "$@"; else sudo -u postgres "$@"; fi); }
pg_bin() { ls -d /usr/lib/postgresql/*/bin | sort -V | tail -n 1; }

# start_db DIR CONFIG: a private PostgreSQL cluster in DIR on the port and database that the
# connection string of CONFIG names; created and loaded from schema.sql when DIR is new.
start_db() {
  db_dir=$1
  db_port=$(grep -oE 'Port=[0-9]+' "$2" | head -n 1 | cut -d= -f2)
  local name; name=$(grep -oE 'Database=[A-Za-z0-9_]+' "$2" | head -n 1 | cut -d= -f2)
  local new=
  if [ ! -f "$db_dir/PG_VERSION" ]; then
    $sudo mkdir -p "$db_dir" && $sudo chown postgres "$db_dir" && $sudo chmod 700 "$db_dir"
    as_postgres "$(pg_bin)/initdb" -D "$db_dir" -U postgres --auth=trust >/dev/null
    new=1
  fi
  as_postgres "$(pg_bin)/pg_ctl" -D "$db_dir" -l "$db_dir/server.log" -w \
    -o "-c listen_addresses=127.0.0.1 -p $db_port -k $db_dir" start >/dev/null
  if [ -n "$new" ]; then
    psql -q -h 127.0.0.1 -p "$db_port" -U postgres -c "CREATE DATABASE $name"
    psql -q -h 127.0.0.1 -p "$db_port" -U postgres -d "$name" -v ON_ERROR_STOP=1 -f src/App_Data/schema.sql
  fi
}

stop_db() { [ -z "${db_dir:-}" ] || as_postgres "$(pg_bin)/pg_ctl" -D "$db_dir" -m fast -w stop >/dev/null || true; }

# start_site ROOT RUN: fastcgi-mono-server4 on 127.0.0.1:9000 serving the web root ROOT, behind
# nginx on http://127.0.0.1:8080/; logs and nginx's temp paths under RUN, and RUN/www the root.
# nginx's workers run as the user who starts it, so that they reach RUN.
start_site() {
  local root=$1 run=$2
  mkdir -p "$run/nginx-temp"
  [ "$root" -ef "$run/www" ] || ln -sfn "$root" "$run/www"
  fastcgi-mono-server4 /applications=/:"$root"/ /socket=tcp:127.0.0.1:9000 >"$run/fastcgi.log" 2>&1 &
  site_pids=$!
  /usr/sbin/nginx -p "$run" -c "$PWD/scripts/nginx.conf" -g "daemon off; user $(id -un);" &
  site_pids="$site_pids $!"
  wait_for http://127.0.0.1:8080/UserControls/MessageBox.aspx
}

# wait_for URL: waits until URL answers, for two minutes at the most.
wait_for() {
  local i
  for i in $(seq 120); do
    curl -s -o /dev/null "$1" && return 0
    sleep 1
  done
  echo "no answer from $1" >&2
  return 1
}

stop_site() { [ -z "${site_pids:-}" ] || kill $site_pids 2>/dev/null || true; }

# start_helpdesk RUN: the help-desk stand-in (stubs/WsHelpDesk) on 127.0.0.1:8790, working in RUN:
# its outbox and its log of the calls it answers (helpdesk.log) are there.
start_helpdesk() {
  (cd "$1" && exec mono "$OLDPWD/stubs/WsHelpDesk/bin/WsHelpDesk.exe" >helpdesk.log 2>&1) &
  helpdesk_pid=$!
  wait_for http://127.0.0.1:8790/
}

stop_helpdesk() { [ -z "${helpdesk_pid:-}" ] || kill "$helpdesk_pid" 2>/dev/null || true; }
