#!/bin/bash
# Stand-in for "tpCentral", the Time and Attendance suite program that sets up the data path
# and extracts pay periods. It writes the data path into Mono's registry store and lays out
# the folder as the suite does, with SQLite files named tpData.mdb.
# Usage: bash stubs/tpCentral.sh <folder>
set -euo pipefail

if [ $# -ne 1 ] || [ -z "$1" ]; then
    echo "Usage: bash $0 <folder>" >&2
    exit 1
fi

DATA="$(cd "$(dirname "$0")/tpCentral" && pwd)"
mkdir -p "$1"
ROOT="$(cd "$1" && pwd)"
ROOT="${ROOT%/}/"

# Registry: HKCU\Software\ZalvaRex Corporation\Time and Attendance IV\DataPath, value "0".
KEY="$HOME/.mono/registry/CurrentUser/software/zalvarex corporation/time and attendance iv/datapath"
mkdir -p "$KEY"
XMLROOT="$(printf '%s' "$ROOT" | sed -e 's/&/\&amp;/g' -e 's/</\&lt;/g' -e 's/>/\&gt;/g')"
printf '<values><value name="0" type="string">%s</value></values>\n' "$XMLROOT" > "$KEY/values.xml"

# Main database with the companies.
rm -f "${ROOT}tpData.mdb"
cat "$DATA/tpData.sql" "$DATA/companies.sql" | sqlite3 "${ROOT}tpData.mdb"

# Extracted pay periods of "ZalvaRex Demo"; "Second Company" has none.
make_period() {
    local dir="${ROOT}ZalvaRex Demo/$1"
    mkdir -p "$dir"
    rm -f "$dir/tpData.mdb"
    cat "$DATA/period.sql" "$DATA/$2" | sqlite3 "$dir/tpData.mdb"
}
make_period "11-02-2026 to 11-15-2026" period-2026-11-15.sql
make_period "11-16-2026 to 11-29-2026" period-2026-11-29.sql

# The last extracted period.
mkdir -p "${ROOT}Payroll Exports"
printf '%s\n' "${ROOT}ZalvaRex Demo/11-16-2026 to 11-29-2026" > "${ROOT}Payroll Exports/file.tmp"

echo "Data path set to ${ROOT}"
