#!/usr/bin/env bash
# Starts the program: the SQL Server stand-in (stubs/SqlServer) on this machine's port 14330, with
# the database Brirobex.db (made from 003_Optiview/src/Brirobex.sql when it doesn't exist), then
# Optiview under Mono. The stand-in stops when the program closes.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build Optiview.slnx -v q -nologo >/dev/null
log=$(mktemp)
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll --port 14330 --db "${BRIROBEX_DB:-Brirobex.db}" \
    --schema 003_Optiview/src/Brirobex.sql >"$log" &
server=$!
trap 'kill $server; rm -f "$log"' EXIT
until grep -q "listening" "$log"; do sleep 0.2; done
MONO_IOMAP=all mono 003_Optiview/src/bin/Debug/net48/Optiview.exe
