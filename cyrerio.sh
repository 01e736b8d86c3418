#!/usr/bin/env bash
# Installs what is missing (Debian packages), builds, then runs the tests (./cyrerio.sh test) or
# starts the program (./cyrerio.sh start), under Xvfb when there is no display.
set -euo pipefail
cd "$(dirname "$0")"
need=()
for package in mono-devel libmono-system-windows-forms4.0-cil xvfb xauth cups-daemon cups-client printer-driver-cups-pdf; do
    dpkg -s "$package" >/dev/null 2>&1 || need+=("$package")
done
if [ ${#need[@]} -gt 0 ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
# The print sheets take their page settings from a printer: where there is none, a PDF printer.
lpstat -r 2>/dev/null | grep -q "scheduler is running" || cupsd
for _ in $(seq 20); do lpstat -r 2>/dev/null | grep -q "scheduler is running" && break; sleep 0.5; done
if ! lpstat -d 2>/dev/null | grep -q "destination:"; then
    lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
    lpoptions -d PDF >/dev/null
fi
export MONO_IOMAP=all
display() { if [ -n "${DISPLAY:-}" ]; then "$@"; else xvfb-run -a -s "-screen 0 1280x1024x24" "$@"; fi; }
case "${1:-test}" in
    test)
        dotnet build tests/Cyrerio.Tests -nologo -v q -clp:ErrorsOnly
        cd tests/Cyrerio.Tests/bin/Debug/net48
        display mono xunit.console.exe Cyrerio.Tests.dll -noappdomain
        ;;
    start)
        dotnet build src -nologo -v q -clp:ErrorsOnly
        display mono src/bin/Debug/net48/Cyrerio.exe
        ;;
    *) echo "usage: $0 test|start" >&2; exit 2 ;;
esac
