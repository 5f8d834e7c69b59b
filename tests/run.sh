#!/bin/bash
# Baut Programm und Tests und führt die Tests unter Mono aus (Xvfb für die Fenster).
# Schlusszeile: "N passed, N failed"; der Exit-Code ist ungleich 0, wenn ein Test fehlschlägt.
set -u
cd "$(dirname "$0")/.."
dotnet build tests/Tarifrechner.Tests.vbproj -nologo -v q || exit 1
export MONO_IOMAP=all
pakete=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$pakete/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
ausgabe=$(mktemp)
xvfb-run -a mono "$runner" tests/bin/Debug/Tarifrechner.Tests.dll -noshadow -nologo 2>&1 | tee "$ausgabe"
rc=${PIPESTATUS[0]}
zeile=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$ausgabe" | tail -1)
rm -f "$ausgabe"
set -- $(echo "$zeile" | tr -dc '0-9 ')
total=${1:-0}; errors=${2:-0}; failed=${3:-0}; skipped=${4:-0}
echo "$((total - errors - failed - skipped)) passed, $((failed + errors)) failed"
[ "$total" -gt 0 ] && [ "$rc" -eq 0 ] && [ $((failed + errors)) -eq 0 ]
