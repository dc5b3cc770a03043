#!/usr/bin/env bash
# Starts the program against the services' stand-in, signed in as the login given (admin when none
# is given). Builds first when it isn't built yet; stops the stand-in when the program closes.
set -uo pipefail
cd "$(dirname "$0")"
if [ ! -f src/bin/Debug/net48/SIO8Seguridad.exe ] || [ ! -f stubs/Servicios/bin/Debug/net48/Servicios.exe ]; then
  dotnet build SIO8Seguridad.slnx -c Debug -v q -nologo || exit 1
fi
mono stubs/Servicios/bin/Debug/net48/Servicios.exe > stubs/Servicios/bin/Servicios.log 2>&1 &
SERVICIOS=$!
trap 'kill $SERVICIOS 2>/dev/null' EXIT
for i in $(seq 1 50); do curl -s -o /dev/null http://localhost:8731/ && break; sleep 0.2; done
MONO_IOMAP=all mono src/bin/Debug/net48/SIO8Seguridad.exe "${1:-admin}"
