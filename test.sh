#!/usr/bin/env bash
# Installs what is missing (Mono, Xvfb), builds everything, starts the services' stand-in and runs
# the tests under Mono and Xvfb. Its last line reads "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v Xvfb >/dev/null || ! command -v xdpyinfo >/dev/null; then
  apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb x11-utils curl || exit 1
fi
dotnet build SIO8Seguridad.slnx -c Debug -v q -nologo || exit 1
PKG=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
mono stubs/Servicios/bin/Debug/net48/Servicios.exe > stubs/Servicios/bin/Servicios.log 2>&1 &
SERVICIOS=$!
# Xvfb picks a free display itself and writes its number once it is ready (a display number
# chosen here from /tmp once answered, yet Mono then could not open it)
rm -f tests/pantalla.txt
Xvfb -displayfd 3 -screen 0 1280x1024x24 -nolisten tcp -noreset 3> tests/pantalla.txt > tests/xvfb.log 2>&1 &
XVFB=$!
trap 'kill $SERVICIOS $XVFB 2>/dev/null; wait $XVFB 2>/dev/null' EXIT
for i in $(seq 1 150); do [ -s tests/pantalla.txt ] && break; sleep 0.2; done
export DISPLAY=:$(tr -d '[:space:]' < tests/pantalla.txt)
xdpyinfo > /dev/null 2>&1 || { cat tests/xvfb.log; echo "Xvfb did not start on $DISPLAY"; echo "0 passed, 1 failed"; exit 1; }
for i in $(seq 1 50); do curl -s -o /dev/null http://localhost:8731/ && break; sleep 0.2; done
export MONO_IOMAP=all
mono "$PKG/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
  tests/SIO8Seguridad.Tests/bin/Debug/net48/SIO8Seguridad.Tests.dll -parallel none -noshadow 2>&1 | tee tests/resultado.txt
TOTAL=$(grep -oE 'Total: [0-9]+' tests/resultado.txt | grep -oE '[0-9]+' || echo 0)
FALLAS=$(grep -oE 'Failed: [0-9]+' tests/resultado.txt | grep -oE '[0-9]+' || echo 0)
ERRORES=$(grep -oE 'Errors: [0-9]+' tests/resultado.txt | grep -oE '[0-9]+' || echo 0)
echo "$((TOTAL - FALLAS)) passed, $((FALLAS + ERRORES)) failed"
[ "$TOTAL" -gt 0 ] && [ "$FALLAS" -eq 0 ] && [ "$ERRORES" -eq 0 ]
