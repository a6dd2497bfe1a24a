#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono in a virtual X display.
# Installs with apt-get what a fresh machine lacks.
set -euo pipefail
cd "$(dirname "$0")"
pkgs="mono-devel libmono-system-windows-forms4.0-cil xvfb xauth cups printer-driver-cups-pdf poppler-utils"
if ! dpkg -s $pkgs >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends $pkgs
fi
# The tests print to a PDF printer, a stand-in for a real one: start CUPS and make it the default.
if [ -z "${NO_PDF_PRINTER:-}" ]; then
    lpstat -r 2>/dev/null | grep -q "is running" || cupsd
    for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
    lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -E -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
    lpoptions -d PDF >/dev/null
fi
dotnet build tests/Colony.Tests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
export MONO_IOMAP=all
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/bin/Debug/net48/Colony.Tests.dll -parallel none -noappdomain
