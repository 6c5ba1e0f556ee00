#!/bin/bash
# Starts one part of the clinic system under Mono, on the installed layout the code expects
# (design.md): bash start.sh <part>   e.g.  bash start.sh 007   or   bash start.sh 007_MElderlyNumber
# The layout is made in $SYMPHONY_HOME (default: run/app in this checkout) from the files in setup/.
# With LAYOUT_ONLY=1 it only makes the layout, the registry and the environment.
set -e
REPO="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"
APP="${SYMPHONY_HOME:-$REPO/run/app}"
MONTH="$(sed -n 's/^NAME=\([0-9]*\).*/\1/p' "$REPO/setup/Exe/Z_Configuration.INI" | head -1)"

mkdir -p "$APP/Exe" "$APP/Data/$MONTH" "$APP/Reports" "$APP/SysRestore"
for f in "$REPO"/setup/Exe/*.INI; do [ -f "$APP/Exe/$(basename "$f")" ] || cp "$f" "$APP/Exe/"; done
if [ -f "$REPO/setup/Data.sql" ] && [ ! -f "$APP/Data/$MONTH/Data.dat" ]; then
  sqlite3 "$APP/Data/$MONTH/Data.dat" < "$REPO/setup/Data.sql"
fi
if [ -f "$REPO/setup/Zipcode.sql" ] && [ ! -f "$APP/Exe/Zipcode.dat" ]; then
  sqlite3 "$APP/Exe/Zipcode.dat" < "$REPO/setup/Zipcode.sql"
fi

# The registry values GetAppPath reads, in Mono's registry store.
export MONO_REGISTRY_PATH="${MONO_REGISTRY_PATH:-$REPO/run/registry}"
for key in symphony symphony_nagano; do
  mkdir -p "$MONO_REGISTRY_PATH/LocalMachine/software/forest/$key"
  printf '<values>\n<value name="ApplicationPath" type="string">%s/</value>\n</values>\n' "$APP" \
    > "$MONO_REGISTRY_PATH/LocalMachine/software/forest/$key/values.xml"
done
export MONO_IOMAP=all LANG=ja_JP.UTF-8    # backslash paths; the clinic's Japanese culture
export FONTCONFIG_FILE="$REPO/setup/fonts.conf"

# A default printer (cups-pdf) for the code that asks PrinterSettings for one.
if ! lpstat -d 2>/dev/null | grep -q "system default destination"; then
  pgrep -x cupsd >/dev/null || (cupsd && sleep 2)
  lpadmin -p PDF -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd -E >/dev/null 2>&1 || true
  lpoptions -d PDF >/dev/null 2>&1 || true
fi

[ -n "$LAYOUT_ONLY" ] && exit 0
PART="$1"
DIR="$(ls -d "$REPO"/${PART}*/src 2>/dev/null | head -1)"
[ -n "$DIR" ] || { echo "usage: bash start.sh <part number or folder>" >&2; exit 2; }
EXE="$(ls "$DIR"/bin/Debug/*.exe 2>/dev/null | head -1)"
[ -n "$EXE" ] || { dotnet build "$DIR" >/dev/null; EXE="$(ls "$DIR"/bin/Debug/*.exe | head -1)"; }
cd "$(dirname "$EXE")"
exec mono "$EXE"
