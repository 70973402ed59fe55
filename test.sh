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
xvfb-run -a sh -c 'openbox & sleep 1; mono xunit.console.exe HyperTextEditor.Tests.dll -parallel none' |
    awk '{ print } /Total: / { gsub(/,/, ""); t = $3; f = $7; s = $9 } END { if (t != "") print (t - f - s) " passed, " f " failed" }'
