#!/usr/bin/env bash
# Installs what the program needs when it is missing (Debian packages, as root), starts MariaDB,
# loads the schema and builds; then `./run.sh test` runs all the tests under Xvfb and
# `./run.sh start` starts the program.
set -euo pipefail
cd "$(dirname "$0")"
packages=(mono-complete xvfb xauth mariadb-server)
if ! dpkg -s "${packages[@]}" >/dev/null 2>&1; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y --no-install-recommends "${packages[@]}"
fi
service mariadb start
mysql < WindowsApplication1/Podatci.sql

case "${1:-}" in
test)
    dotnet build tests/Tests.vbproj
    nuget_packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
    xvfb-run -a mono "$nuget_packages/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" \
        tests/bin/Debug/net48/Tests.dll --noresult ;;
start)
    dotnet build WindowsApplication1/WindowsApplication1.vbproj
    program=WindowsApplication1/bin/Debug/net48/WindowsApplication1.exe
    if [ -n "${DISPLAY:-}" ]; then mono "$program"; else xvfb-run -a mono "$program"; fi ;;
*)
    echo "usage: $0 test|start" >&2
    exit 2 ;;
esac
