#!/usr/bin/env bash
# Installs what a fresh machine lacks to build, test and run the program: Mono (the .NET Framework
# runtime on Linux), Xvfb, MariaDB and the desktop's opener, from Debian's packages. The .NET SDK
# is expected on the machine.
set -euo pipefail
need=()
for pkg in mono-complete xvfb xauth mariadb-server xdg-utils "$@"; do
  dpkg -s "$pkg" >/dev/null 2>&1 || need+=("$pkg")
done
if [ ${#need[@]} -gt 0 ]; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq "${need[@]}" >/dev/null
fi
