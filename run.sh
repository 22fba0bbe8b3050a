#!/usr/bin/env bash
# Installs what is missing, builds, tests and starts the programs (see README.md).
#   bash run.sh test           install, build all three parts and run the tests
#   bash run.sh replenish      start the Replenish System for Aircraft Spare Parts
#   bash run.sh timetracker    start the Time Tracker
set -euo pipefail
cd "$(dirname "$0")"

install() {
  local missing=() p
  for p in mono-devel libmono-system-windows-forms4.0-cil mariadb-server xvfb xauth; do
    dpkg -s "$p" >/dev/null 2>&1 || missing+=("$p")
  done
  if [ ${#missing[@]} -gt 0 ]; then
    apt-get update -q && DEBIAN_FRONTEND=noninteractive apt-get install -y -q "${missing[@]}"
  fi
}

# server: starts MariaDB if it is not running.
server() {
  if ! mysqladmin ping >/dev/null 2>&1; then
    service mariadb start >/dev/null 2>&1 || (mysqld_safe >/dev/null 2>&1 &)
    for _ in $(seq 30); do mysqladmin ping >/dev/null 2>&1 && break; sleep 1; done
  fi
}

# database NAME SCHEMA: starts MariaDB if it is not running, creates the database and the
# programs' user, and loads the schema (which keeps the data already there).
database() {
  server
  mariadb -e "CREATE DATABASE IF NOT EXISTS $1; CREATE USER IF NOT EXISTS 'proj1'@'localhost' IDENTIFIED BY 'proj1';
    GRANT ALL ON $1.* TO 'proj1'@'localhost';"
  mariadb "$1" < "$2"
}

build() { dotnet build "$1" -nologo -v q -clp:ErrorsOnly; }

# on_display COMMAND...: runs it on $DISPLAY, or on an Xvfb of its own where there is none.
on_display() {
  if [ -n "${DISPLAY:-}" ]; then "$@"; else xvfb-run -a -s "-screen 0 1280x1024x24" "$@"; fi
}

case "${1:-}" in
  test)
    install
    build 001_ReplenishSystemforAircraftParts/src/ReplenishSystemforAircraftParts.vbproj
    build tests/Replenish.Tests/Replenish.Tests.vbproj
    build tests/TimeTracker.Tests/TimeTracker.Tests.vbproj
    server
    mariadb -e "DROP DATABASE IF EXISTS Proj1SQL_Test; DROP DATABASE IF EXISTS Proj1_Test"
    database Proj1SQL_Test 002_ReplenishSystemforAircraftParts/src/Proj1SQL.sql
    database Proj1_Test 003_TimeTracker/src/Proj1.sql
    status=0 logs=$(mktemp -d)
    for t in Replenish TimeTracker; do
      on_display timeout 900 mono tests/$t.Tests/bin/Debug/$t.Tests.exe | tee "$logs/$t.log" || status=1
    done
    grep -h 'Total:' "$logs"/*.log | sed 's/[^0-9]*\([0-9]*\)[^0-9]*\([0-9]*\)[^0-9]*\([0-9]*\)[^0-9]*\([0-9]*\).*/\1 \2 \3 \4/' |
      awk '{t+=$1; f+=$2+$3; s+=$4} END {printf "%d passed, %d failed, %d skipped\n", t-f-s, f, s}'
    exit $status ;;
  replenish)
    install
    database Proj1SQL 002_ReplenishSystemforAircraftParts/src/Proj1SQL.sql
    build 002_ReplenishSystemforAircraftParts/src/ReplenishSystemforAircraftParts.vbproj
    cd 002_ReplenishSystemforAircraftParts/src/bin/Debug && on_display mono ReplenishSystemforAircraftParts.exe ;;
  timetracker)
    install
    database Proj1 003_TimeTracker/src/Proj1.sql
    build 003_TimeTracker/src/TimeTracker.vbproj
    cd 003_TimeTracker/src/bin/Debug && on_display mono TimeTracker.exe ;;
  *)
    sed -n '2,6p' "$0"; exit 2 ;;
esac
