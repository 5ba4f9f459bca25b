#!/usr/bin/env bash
# Starts the program: MariaDB (the schema is loaded when the database is missing), then
# PKLStandar.exe under Mono from the build output, built first if need be.
set -euo pipefail
cd "$(dirname "$0")"
database/setup.sh pendaftaran
out=src/PKLStandar/bin/Debug/net48
[ -f "$out/PKLStandar.exe" ] || dotnet build src/PKLStandar/PKLStandar.vbproj
# The Windows programs the Backup and connection screens start: stand-ins in stubs/ (see README).
export PATH="$PWD/stubs/windows:$PWD/stubs/xampp:$PATH"
cd "$out"
MONO_IOMAP=all exec mono PKLStandar.exe
