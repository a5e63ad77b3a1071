#!/usr/bin/env bash
# Installs what is missing (Debian's mono-complete, xvfb and fonts-wine, and the project's
# fontconfig file), builds, then runs all the tests under Mono in a virtual X display.
set -eu
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || [ ! -f /usr/share/wine/fonts/tahoma.ttf ]; then
  apt-get update
  DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb fonts-wine
fi
if ! cmp -s fonts/65-tahoma.conf /etc/fonts/conf.d/65-tahoma.conf; then
  cp fonts/65-tahoma.conf /etc/fonts/conf.d/ && fc-cache -f
fi
dotnet build tests/PedianesthPPC.Tests
packages=$(dotnet nuget locals global-packages -l | sed "s/^global-packages: //")
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a mono "$runner" tests/PedianesthPPC.Tests/bin/Debug/net48/PedianesthPPC.Tests.dll -parallel none
