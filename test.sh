#!/usr/bin/env bash
# Installs what is missing (Mono from Debian's packages, Xvfb), builds everything and runs the tests.
set -euo pipefail
cd "$(dirname "$0")"
if ! command -v xvfb-run >/dev/null || [ ! -e /usr/lib/mono/4.5/Facades/System.Runtime.dll ] || [ ! -d /usr/lib/mono/gac/System.Web.Services ]; then
  SUDO=$([ "$(id -u)" = 0 ] || echo sudo)
  $SUDO apt-get update -q
  DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y -q --no-install-recommends mono-devel \
    libmono-system-windows-forms4.0-cil libmono-system-web-services4.0-cil libmono-system-data4.0-cil \
    libmono-system-xml-linq4.0-cil xvfb xauth
fi
dotnet build tests/SIO8Fidelidad.Tests.vbproj -nologo -v q
out=tests/bin/Debug/net48
# The runner goes beside the tests, so that the program's Application.StartupPath is that folder.
cp ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/* "$out"/
MONO_IOMAP=all xvfb-run -a mono "$out"/xunit.console.exe "$out"/SIO8Fidelidad.Tests.dll
