#!/usr/bin/env bash
# Installs what a fresh Debian machine lacks to build, run and test SylaNia:
# Mono (the add-in runs under it), Xvfb (MsgBox opens real dialogs) and PostgreSQL
# (the stand-in Fendaren server's database). Needs root (or sudo).
set -euo pipefail
SUDO=""
[ "$(id -u)" -eq 0 ] || SUDO="sudo"
export DEBIAN_FRONTEND=noninteractive
$SUDO apt-get update
$SUDO apt-get install -y mono-complete xvfb xauth postgresql ca-certificates
if [ -x stubs/db/start-db.sh ]; then
  $SUDO bash stubs/db/start-db.sh
fi
