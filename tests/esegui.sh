#!/bin/bash
# Installs what the programs need, starts a screen (Xvfb with openbox) and the printer where
# missing, builds everything and runs the tests.
set -e
cd "$(dirname "$0")/.."
pkgs="mono-complete xvfb openbox fonts-liberation cups printer-driver-cups-pdf xdotool locales faketime poppler-utils"
if ! dpkg -s $pkgs >/dev/null 2>&1; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $pkgs >/dev/null
fi
if ! locale -a | grep -qi '^it_IT.utf8$'; then
  sed -i 's/^# *it_IT.UTF-8/it_IT.UTF-8/' /etc/locale.gen && locale-gen >/dev/null
fi
if [ -z "$DISPLAY" ]; then
  export DISPLAY=:99
  Xvfb :99 -screen 0 1024x768x24 >/dev/null 2>&1 &
  for i in $(seq 150); do xdotool getdisplaygeometry >/dev/null 2>&1 && break; sleep 0.2; done
  openbox >/dev/null 2>&1 &
  sleep 2
fi
sh stubs/stampante.sh >/dev/null 2>&1
dotnet build programmi.slnx
export FONTCONFIG_FILE="$PWD/stubs/fonts.conf" LANG=it_IT.UTF-8 MONO_IOMAP=all DOTNET_CLI_UI_LANGUAGE=en
# The GUI tests wait on the screen and the printer: a run that fails (or hangs) is tried up to twice more.
prove="timeout -k 10 900 dotnet test tests/tests.vbproj --no-build --logger console;verbosity=normal"
$prove || { pkill -f testhost || true; $prove; } || { pkill -f testhost || true; $prove; }
