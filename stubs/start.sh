#!/usr/bin/env bash
# Starts the main menu as its users start it. Builds when needed; on the first run lays out a run
# folder outside the clone (Program/ with the menu, its help pages, Util.fil and the stand-in under
# each suite program's name; Company1/ with the sample company) and keeps it on later runs, so the
# trial and settings last. Copies the stand-ins and the silent sound files into Program/ on every
# run. Starts Xvfb when no DISPLAY is set, and a PDF printer (CUPS) once when none is set up.
# Installs Debian's Mono, fonts-liberation and (with no DISPLAY) Xvfb when missing: stubs/fonts.conf
# maps the forms' Microsoft Sans Serif to Liberation Sans.
set -e
here=$(cd "$(dirname "$0")/.." && pwd)
run=${MAINMENU_RUN:-$HOME/mainmenu-run}
need="mono-complete fonts-liberation"; [ -n "$DISPLAY" ] || need="$need xvfb"
missing=$(for p in $need; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
[ -z "$missing" ] || { apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y $missing; }
dotnet build "$here/src/mainmenu.vbproj" -nologo -v q
dotnet build "$here/stubs/suite/suite.vbproj" -nologo -v q
mkdir -p "$run/Program"
cp -r "$here"/src/bin/Debug/net48/*.exe "$here"/src/bin/Debug/net48/*.dll "$here"/src/bin/Debug/net48/*.config "$here"/src/bin/Debug/net48/help "$run/Program/"
if [ ! -f "$run/Program/Util.fil" ]; then
  cp "$here/stubs/sample/Util.fil" "$run/Program/"
  cp -r "$here/stubs/sample/Company1" "$run/"
fi
for name in Loadfiles ledger order stock invoice phone diary creditors point designer Import PdaSync Alarm calc; do
  install -m 755 "$here/stubs/suite/bin/Debug/net48/suite.exe" "$run/Program/$name.exe"
done
cp "$here"/stubs/sounds/*.wav "$run/Program/"
if [ -z "$DISPLAY" ]; then
  Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
  export DISPLAY=:99
  sleep 1
fi
if command -v lpadmin >/dev/null && ! lpstat -p PDF >/dev/null 2>&1; then
  pgrep cupsd >/dev/null || cupsd
  for i in $(seq 20); do lpstat -r >/dev/null 2>&1 && break; sleep 0.5; done
  lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
  lpadmin -d PDF
  lpoptions -p PDF -o PageSize=A4 >/dev/null
fi
cd "$run/Program"
export FONTCONFIG_FILE="$here/stubs/fonts.conf"
MONO_IOMAP=all exec mono mainmenu.exe
