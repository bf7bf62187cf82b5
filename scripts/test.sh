#!/usr/bin/env bash
# On a clean checkout of a new machine: installs Mono, Xvfb and PostgreSQL, loads the database,
# builds, and runs the tests under Mono (under Xvfb where there is no display). Run as root.
set -e
cd "$(dirname "$0")/.."
apt-get update
DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends mono-runtime mono-devel \
    libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil libmono-system-configuration4.0-cil \
    xvfb xauth postgresql
bash scripts/database.sh
dotnet build tests/ModernUIVBNET.Tests
display=()
[ -n "$DISPLAY" ] || display=(xvfb-run -a -s "-screen 0 1280x800x24")
"${display[@]}" mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/ModernUIVBNET.Tests/bin/Debug/net48/ModernUIVBNET.Tests.dll
