#!/usr/bin/env bash
# Installs what is missing, starts and loads the database, builds and runs the tests. Run as root.
set -euo pipefail
cd "$(dirname "$0")/.."
missing=""
for package in mono-devel libgdiplus; do
    dpkg -s "$package" >/dev/null 2>&1 || missing="$missing $package"
done
if [ -n "$missing" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
fi
bash stubs/Database/setup.sh
export FENNOREN_DB="${FENNOREN_DB:-Host=localhost;Database=fennoren;Username=fennoren;Password=fennoren}"
dotnet build tests/Tests.vbproj -c Release -nologo -v quiet
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" tests/bin/Release/net48/Tests.dll
