#!/usr/bin/env bash
# Installs what is missing, builds, and runs the tests under Mono inside Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
pkgs="mono-complete xvfb xauth openbox cups cups-bsd printer-driver-cups-pdf fonts-ipafont-gothic"
missing=$(for p in $pkgs; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq --no-install-recommends $missing
fi
# The printer: CUPS with the cups-pdf printer (it writes PDF files into ~/PDF) as the default.
# lpstat -r exits 0 either way, so wait for its words; start cupsd again if it is gone.
for i in $(seq 30); do
    lpstat -r 2>/dev/null | grep -q "is running" && break
    pgrep -x cupsd >/dev/null || cupsd
    sleep 1
done
if ! lpstat -d 2>/dev/null | grep -q "system default destination:"; then
    lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
    lpadmin -d PDF
fi
dotnet build tests/HyperTextEditor.Tests -nologo -v q
export MONO_IOMAP=all PATH="$PWD/stubs:$PATH"
cd tests/HyperTextEditor.Tests/bin/Debug/net48
# openbox: a window manager, without which X ignores maximize and minimize.
# Rarely Mono aborts the runner in libgdiplus ("double free or corruption" as a finalized font
# is freed) or hangs as the tests' domain unloads, before the report; timeout kills such a run,
# and a run with no report goes once more.
log=$(mktemp)
for try in 1 2; do
    timeout -s KILL 300 xvfb-run -a sh -c 'openbox & sleep 1; mono xunit.console.exe HyperTextEditor.Tests.dll -parallel none' 2>&1 | tee "$log" || true
    grep -q "Total: " "$log" && break
done
awk '/Total: / { gsub(/,/, ""); t = $3; f = $7; s = $9 } END { if (t == "") { print "the runner gave no report"; exit 1 }
    print (t - f - s) " passed, " f " failed"; exit (f > 0) }' "$log"
