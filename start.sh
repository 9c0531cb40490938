#!/usr/bin/env bash
# Builds, starts the wsFidelidad stand-in on 127.0.0.1 and starts the program pointed at it.
# Closing the program stops the stand-in. PUERTO picks its port (8733 by default).
set -euo pipefail
cd "$(dirname "$0")"
PUERTO=${PUERTO:-8733}
dotnet build stubs/ServicioFidelidad/ServicioFidelidad.vbproj -nologo -v q
mono stubs/ServicioFidelidad/bin/Debug/net48/ServicioFidelidad.exe "$PUERTO" &
trap 'kill $!' EXIT
sleep 1
cd src/bin/Debug/net48
SIO8FIDELIDAD_SERVIDORES=127.0.0.1:$PUERTO MONO_IOMAP=all mono SIO8Fidelidad.exe
