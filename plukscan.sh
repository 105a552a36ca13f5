#!/usr/bin/env bash
# Plukscan on Linux. Installs what it needs, builds, lays out the program folder as on Windows and
# starts the program there with Mono:
#   ./plukscan.sh        builds and starts Plukscan
#   ./plukscan.sh test   builds and runs the tests
# The program folder is src/bin/Debug/net48. Its folder "C:" stands for the C: drive, so
# C:\plukscan is <program folder>/C:/plukscan, with plukscan.mdb and AG_load.exe.
set -euo pipefail
root=$(cd "$(dirname "$0")" && pwd)
prog="$root/src/bin/Debug/net48"

# Debian's packages: Mono, SQLite, a display with a window manager, the printer, the help viewer,
# a web browser for the maker's address, and the Dutch locale.
pakketten="mono-complete libmono-sqlite4.0-cil sqlite3 xvfb openbox cups printer-driver-cups-pdf xchm dillo locales"
ontbreekt=$(for p in $pakketten; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$ontbreekt" ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y $ontbreekt
fi
if ! locale -a | grep -qx 'nl_NL.utf8'; then
  sed -i 's/^# *nl_NL.UTF-8/nl_NL.UTF-8/' /etc/locale.gen
  locale-gen >/dev/null
fi

# Xvfb, with openbox for the windows' title bars, where there is no display.
if [ -z "${DISPLAY:-}" ]; then
  export DISPLAY=:99
  if ! pgrep -f 'Xvfb :99' >/dev/null; then
    # A socket or lock left by an earlier Xvfb that no longer runs would stop a new one.
    rm -f /tmp/.X99-lock /tmp/.X11-unix/X99
    Xvfb :99 -screen 0 1600x1200x24 >/dev/null 2>&1 &
    for i in $(seq 100); do [ -S /tmp/.X11-unix/X99 ] && break; sleep 0.2; done
    # Mono makes a TopMost form TopMost only once it is shown, and openbox then puts it under the
    # window that has the focus; message boxes and dialogs may belong to the main window, under the
    # TopMost forms. As on Windows, the windows the program opens come in front of its main window:
    # openbox keeps them in its upper layer from the start (Mono's windows are those without class).
    regels='<application type="normal"><layer>above</layer></application>'
    regels="$regels"'<application class="" title="Plukscan*"><layer>normal</layer></application>'
    sed "s|<applications>|&$regels|" /etc/xdg/openbox/rc.xml > /tmp/plukscan-openbox.xml
    openbox --config-file /tmp/plukscan-openbox.xml >/dev/null 2>&1 &
  fi
fi

# The printer: CUPS with the cups-pdf printer as default, which writes PDFs into ~/PDF.
pgrep -x cupsd >/dev/null || { cupsd; sleep 1; }
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd
lpadmin -d PDF

# The scanner's cradle on COM1, as Windows lists it under HKLM\HARDWARE\DEVICEMAP\SERIALCOMM.
sleutel=/etc/mono/registry/LocalMachine/hardware/devicemap/serialcomm
mkdir -p "$sleutel"
printf '<values>\n<value name="\\Device\\Serial0" type="string">COM1</value>\n</values>\n' > "$sleutel/values.xml"

# Lays out a built program folder: the C: folder with the database and the scanner program loader.
inrichten() {
  local map="$1"
  mkdir -p "$map/C:/plukscan" "$map/http:"
  [ -f "$map/C:/plukscan/plukscan.mdb" ] || sqlite3 "$map/C:/plukscan/plukscan.mdb" < "$root/src/plukscan.sql"
  cp "$map/AG_load.exe" "$map/C:/plukscan/"
  chmod +x "$map/C:/plukscan/AG_load.exe"
  # Mono starts a program by its path as written, without MONO_IOMAP: the Windows path is a link.
  ln -sfn 'C:/plukscan/AG_load.exe' "$map"/'C:\plukscan\AG_load.exe'
  # Mono 6.8 opens a web address only as a program of that name, never through a browser: the
  # registration form's link is one that starts the browser.
  # It leaves the program folder first, where a browser would open this file for that address.
  printf '#!/bin/sh\ncd /\nexec x-www-browser http://www.Jalvolor.example\n' > "$map/http:/www.Jalvolor.example"
  chmod +x "$map/http:/www.Jalvolor.example"
}

dotnet build "$root/src/plukscan2011.vbproj" -nologo -v q
dotnet build "$root/stubs/registratieserver/registratieserver.vbproj" -nologo -v q
inrichten "$prog"

# The registration server's stand-in on this machine's loopback address.
if ! pgrep -f registratieserver.exe >/dev/null; then
  mono "$root/stubs/registratieserver/bin/Debug/net48/registratieserver.exe" >/dev/null 2>&1 &
fi

export MONO_IOMAP=all LANG=nl_NL.UTF-8 MONO_HELP_VIEWER=xchm
if [ "${1:-}" = test ]; then
  dotnet build "$root/tests/plukscan2011.Tests.vbproj" -nologo -v q
  inrichten "$root/tests/bin/Debug/net48"
  cd "$root/tests/bin/Debug/net48"
  runner="$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
  # The tests keep their settings in a home of their own; cups-pdf writes into the user's own.
  export PLUKSCAN_PDF="$(getent passwd "$(id -un)" | cut -d: -f6)/PDF"
  HOME=$(mktemp -d) exec mono "$runner" plukscan2011.Tests.dll -noshadow -parallel none
fi
cd "$prog"
exec mono plukscan2011.exe
