#!/bin/bash
# Baut Programm, Tests und den Tarifserver-Stand-in, startet den Stand-in und führt die Tests unter
# Mono aus (Xvfb für die Fenster). Schlusszeile: "N passed, N failed"; der Exit-Code ist ungleich 0,
# wenn ein Test fehlschlägt.
set -u
cd "$(dirname "$0")/.."
dotnet build stubs/wsTarifrechner/Server/TarifrechnerServer.vbproj -nologo -v q || exit 1
dotnet build tests/Tarifrechner.Tests.vbproj -nologo -v q || exit 1
export MONO_IOMAP=all
port=$(grep -o 'key="Port" value="[0-9]*"' stubs/wsTarifrechner/bin/TarifrechnerServer.dll.config | tr -dc '0-9')
mono stubs/wsTarifrechner/bin/TarifrechnerServer.dll > tests/bin/server.log 2>&1 &
server=$!
trap 'kill $server 2>/dev/null' EXIT
for i in $(seq 1 60); do (exec 3<>/dev/tcp/127.0.0.1/$port) 2>/dev/null && break; sleep 0.5; done
pakete=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')
runner="$pakete/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
ausgabe=$(mktemp)
http_proxy=http://localhost:$port/ xvfb-run -a mono "$runner" tests/bin/Debug/Tarifrechner.Tests.dll -noshadow -nologo 2>&1 | tee "$ausgabe"
rc=${PIPESTATUS[0]}
zeile=$(grep -o 'Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*' "$ausgabe" | tail -1)
rm -f "$ausgabe"
set -- $(echo "$zeile" | tr -dc '0-9 ')
total=${1:-0}; errors=${2:-0}; failed=${3:-0}; skipped=${4:-0}
echo "$((total - errors - failed - skipped)) passed, $((failed + errors)) failed"
[ "$total" -gt 0 ] && [ "$rc" -eq 0 ] && [ $((failed + errors)) -eq 0 ]
