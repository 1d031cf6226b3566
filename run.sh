#!/usr/bin/env bash
# PelleTec: install what the machine lacks, build, test and start the programs.
#   ./run.sh test     install Mono and Xvfb when missing, build everything, run all tests
#   ./run.sh config   start PelleTecConfig (edits bin/PelleTec.exe.config)
#   ./run.sh start    start PelleTec (add -register to open the Register dialog)
#   ./run.sh stubs    build, start the stand-ins of stubs/ in the background and lay their
#                     PelleTec.exe.config into bin/ (stop them with: pkill -f StandIn.dll)
set -euo pipefail
cd "$(dirname "$0")"
ROOT=$PWD
export MONO_IOMAP=all

install() {
  if ! command -v mono >/dev/null || ! command -v Xvfb >/dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb
  fi
}

display() {
  if [ -z "${DISPLAY:-}" ]; then
    Xvfb :99 -screen 0 1920x1200x24 >/dev/null 2>&1 &
    export DISPLAY=:99
    sleep 1
  fi
}

build() {
  dotnet build "$ROOT/PelleTec.slnx" -nologo -v quiet
}

# The stand-ins of stubs/: SQL Server on 127.0.0.1:1433 (SQL login sa, databases in $1/sql) and the
# licensing service on 127.0.0.1:8081. Logs go to $1.
SQL_PASSWORD=PelleTec-dev-1
start_stubs() {
  local schemas="$ROOT/stubs/SqlServerStandIn"
  mkdir -p "$1/sql"
  dotnet "$schemas/bin/Debug/net10.0/SqlServerStandIn.dll" --port 1433 --data "$1/sql" --user sa --password "$SQL_PASSWORD" \
    --database "Misavia=$schemas/Misavia.sql" --database "EVMELIX=$schemas/EVMELIX.sql" \
    --database "EVMELIX_MNGEZY=$schemas/EVMELIX.sql" >"$1/sqlserver.log" 2>&1 &
  STUB_PIDS="$!"
  dotnet "$ROOT/stubs/LicensingStandIn/bin/Debug/net10.0/LicensingStandIn.dll" --port 8081 >"$1/licensing.log" 2>&1 &
  STUB_PIDS="$STUB_PIDS $!"
  for _ in $(seq 100); do
    grep -q listening "$1/sqlserver.log" && grep -q listening "$1/licensing.log" && return 0
    sleep 0.2
  done
  echo "a stand-in did not start" >&2; return 1
}

run_tests() {
  local failed=0 passed=0 fails=0 out line t e f s
  for dll in 00*/tests/bin/Debug/net48/*.Tests.dll; do
    out=$(timeout 1200 mono "$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" "$dll" -noshadow -parallel none 2>&1) || failed=1
    echo "$out"
    line=$(echo "$out" | grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' | tail -1)
    [ -n "$line" ] || { failed=1; continue; }
    t=$(echo "$line" | sed -E 's/Total: ([0-9]+).*/\1/')
    e=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
    f=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
    s=$(echo "$line" | sed -E 's/.*Skipped: ([0-9]+).*/\1/')
    passed=$((passed + t - f - s)); fails=$((fails + f + e))
  done
  echo "$passed passed, $fails failed"
  [ "$failed" = 0 ] && [ "$fails" = 0 ]
}

case "${1:-}" in
  test)
    install; build; display
    logs=$(mktemp -d)
    start_stubs "$logs"
    trap 'kill $STUB_PIDS 2>/dev/null' EXIT
    run_tests ;;
  stubs)
    build
    start_stubs /tmp/PelleTec
    mkdir -p /tmp/PelleTec/ManageEzy
    cp stubs/PelleTec.exe.config bin/PelleTec.exe.config
    echo "Stand-ins running (pids $STUB_PIDS, logs in /tmp/PelleTec); bin/PelleTec.exe.config points at them." ;;
  config) display; exec mono bin/PelleTecConfig.exe ;;
  start) shift; display; exec mono bin/PelleTec.exe "$@" ;;
  *) sed -n '2,8p' "$0"; exit 2 ;;
esac
