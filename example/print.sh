#!/usr/bin/env bash
# Loads sample.sql into the database that ../test.sh made, builds the example and prints a slip.
# Arguments: StoreCode FromStoreCode yyyy-MM-dd TransactionNumber TransactionSeries Type
set -euo pipefail
cd "$(dirname "$0")"
PGPASSWORD=shopaid psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U shopaid -d shopaid -f sample.sql
dotnet build -v q -nologo PrintSlip.vbproj >/dev/null
exec mono web/bin/PrintSlip.exe "$@"
