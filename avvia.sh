#!/bin/sh
# Starts one of the programs from its output folder: ./avvia.sh calendario | testi
# Where there is no screen: Xvfb :1 & DISPLAY=:1 openbox & then DISPLAY=:1 ./avvia.sh calendario
cd "$(dirname "$0")" || exit 1
case "$1" in
  calendario) dir=001_calendario/src/bin/Debug/net48 ;;
  testi) dir=002_testi/src/bin/Debug/net48 ;;
  *) echo "uso: $0 calendario|testi" >&2; exit 2 ;;
esac
export FONTCONFIG_FILE="$PWD/stubs/fonts.conf" LANG=it_IT.UTF-8 MONO_IOMAP=all
cd "$dir" && exec mono "$1.exe"
