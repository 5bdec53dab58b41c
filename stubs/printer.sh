# Sourced by start.sh and test.sh, which install cups and printer-driver-cups-pdf: where no
# printer is installed, a PDF printer stands in for one (its files land in ~/PDF). Mono prints,
# and previews a print, only where a printer is installed.
# lpstat -r exits with 0 also when the scheduler is not running: judge by what it prints.
running() { [[ "$(lpstat -r 2>&1)" == *"scheduler is running"* ]]; }
if ! running; then
  cupsd
  for _ in $(seq 100); do running && break; sleep 0.1; done
fi
if ! lpstat -p 2>/dev/null | grep -q '^printer'; then
  lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
  lpoptions -d PDF >/dev/null
fi
