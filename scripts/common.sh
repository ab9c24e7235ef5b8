# Sourced by test.sh and start.sh: starts what the program needs and stops it again on exit.
cd "$(dirname "${BASH_SOURCE[0]}")/.." || exit 1
export MONO_IOMAP=all
started=()
cleanup() { for p in "${started[@]}"; do kill "$p" 2>/dev/null; done; }
trap cleanup EXIT

# Starts Xvfb on a free display when DISPLAY is unset.
start_display() {
  [ -n "${DISPLAY:-}" ] && return 0
  local n=90
  while [ -e "/tmp/.X11-unix/X$n" ] || [ -e "/tmp/.X$n-lock" ]; do n=$((n + 1)); done
  Xvfb ":$n" -screen 0 1280x1024x24 -nolisten tcp >/dev/null 2>&1 &
  started+=($!)
  export DISPLAY=":$n"
  sleep 1
}

# Starts the SQL Server stand-in on port $1 over the databases in folder $2.
start_sqlserver() {
  local log="$2/sqlserver.log"
  mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe "$1" "$2" db/procedures >"$log" 2>&1 &
  started+=($!)
  for _ in $(seq 1 100); do grep -q listening "$log" 2>/dev/null && return 0; sleep 0.2; done
  echo "the SQL Server stand-in did not start:"; cat "$log"; return 1
}

# A TCP port on 127.0.0.1 that nothing listens on.
free_port() {
  local p
  for _ in $(seq 1 50); do
    p=$((20000 + RANDOM % 20000))
    (exec 3<>"/dev/tcp/127.0.0.1/$p") 2>/dev/null || { echo "$p"; return 0; }
  done
  return 1
}
