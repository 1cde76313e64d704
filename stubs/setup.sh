#!/bin/sh
# Puts in place what Texter needs on a Debian machine and the stand-ins for the Windows hosts it
# hands work to:
# - Mono, Xvfb (with xwininfo, which the tests use to see Texter's windows) and CUPS from
#   Debian's packages, when missing;
# - the printer: CUPS with cups-pdf as the default printer "PDF", so printed pages land as PDF
#   files in the PDF folder of the user's home;
# - System Information: the msinfo stand-in (stubs/msinfo), registered where Texter looks for it.
set -e
here=$(cd "$(dirname "$0")" && pwd)
sudo=""
[ "$(id -u)" = 0 ] || sudo=sudo

missing=""
for p in mono-complete xvfb xauth x11-utils cups printer-driver-cups-pdf; do
    dpkg -s "$p" >/dev/null 2>&1 || missing="$missing $p"
done
if [ -n "$missing" ]; then
    $sudo apt-get update
    $sudo env DEBIAN_FRONTEND=noninteractive apt-get install -y $missing
fi

# CUPS does not start by itself without an init system.
running() { lpstat -r 2>/dev/null | grep -q "is running"; }
running || $sudo cupsd
for i in 1 2 3 4 5 6 7 8 9 10; do running && break; sleep 1; done
if ! lpstat -p PDF >/dev/null 2>&1; then
    $sudo lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
fi
$sudo lpadmin -d PDF

dotnet build "$here/msinfo" -nologo -v q
$sudo mono "$here/msinfo/bin/Debug/net48/msinfo.exe" --register
