#!/usr/bin/env bash
# Installs what a fresh machine lacks, starts PostgreSQL on 127.0.0.1, creates the databases from
# src/SytaVan.sql and builds. Then:  bash run.sh test          runs the tests under Xvfb
#                                    bash run.sh start [DITTA]  starts the program
set -euo pipefail
cd "$(dirname "$0")"
need=()
for p in mono-devel libmono-system-windows-forms4.0-cil xvfb postgresql fonts-wine; do
  dpkg -s "$p" >/dev/null 2>&1 || need+=("$p")
done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
# Tahoma, the forms' font: fonts-wine keeps it under share/wine, a folder fontconfig does not read.
if [ "$(fc-match -f '%{family}' Tahoma)" != Tahoma ]; then
  mkdir -p /usr/local/share/fonts
  ln -sf /usr/share/wine/fonts/tahoma.ttf /usr/share/wine/fonts/tahomabd.ttf /usr/local/share/fonts/
  fc-cache -f /usr/local/share/fonts
fi
ver=$(ls /usr/lib/postgresql | sort -n | tail -1)
pg_lsclusters -h | grep -q "^$ver main" || pg_createcluster "$ver" main >/dev/null
pg_ctlcluster "$ver" main start 2>/dev/null || true
until pg_isready -q -h 127.0.0.1; do sleep 1; done
su postgres -c "psql -q -tc \"SELECT 1 FROM pg_roles WHERE rolname = 'sytavan'\"" | grep -q 1 ||
  su postgres -c "psql -q -c \"CREATE ROLE sytavan LOGIN PASSWORD 'sytavan'\""
mkdb() {
  if [ "${2:-}" = fresh ]; then su postgres -c "dropdb --if-exists $1"; fi
  if ! su postgres -c "psql -lqt" | cut -d'|' -f1 | grep -qw "$1"; then
    su postgres -c "createdb -O sytavan $1"
    PGPASSWORD=sytavan psql -q -h 127.0.0.1 -U sytavan -d "$1" -v ON_ERROR_STOP=1 -f src/SytaVan.sql
  fi
}
export MONO_IOMAP=all
# The tests always get an Xvfb of their own; the program gets one when there is no display.
# A lock left by an Xvfb that died keeps its number taken, so the first free number is used.
# -noreset: System.Drawing opens and closes a display of its own before WinForms opens one, and
# an X server that resets when its last client leaves drops the connection that comes next.
if [ "${1:-test}" = test ] || [ -z "${DISPLAY:-}" ]; then
  n=99
  while [ -e /tmp/.X$n-lock ] || [ -e /tmp/.X11-unix/X$n ]; do n=$((n + 1)); done
  Xvfb :$n -screen 0 1024x768x24 -noreset >/dev/null 2>&1 &
  xvfb=$!
  trap "kill $xvfb 2>/dev/null" EXIT
  until [ -S /tmp/.X11-unix/X$n ]; do kill -0 $xvfb; sleep 0.2; done
  export DISPLAY=:$n
  echo "Xvfb on DISPLAY=:$n"
fi
case "${1:-test}" in
  test)
    mkdb sytavan_test fresh
    # A nursery that the tests never fill: no collection starts while a form draws, so Mono's finalizer
    # frees fonts only in the collection that ApriForm asks for, never beside pango (see FRM__CHIL).
    MONO_GC_PARAMS=nursery-size=64m dotnet test tests/SytaVan.Tests.vbproj
    ;;
  start)
    mkdb sytavan
    dotnet build -nologo -v q src/SytaVan.vbproj
    mono src/bin/Debug/net48/SytaVan.exe "${2:-}"
    ;;
esac
