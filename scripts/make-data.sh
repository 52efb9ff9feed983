#!/bin/bash
# Makes the data folder DIR that PrivaTor reads: the four databases (SQLite files made from
# src/Database, with empty tables), the folder DIR/PrivaTor where the forms save, and the registry
# value TPDBPath (HKCU "Software\Chartered Information System\Shared") set to DIR in Mono's registry.
# Running it again keeps the tables and rows that are there. AssesseeInfo's PAN, LoginPassword and DOI are
# each assessee's e-filing login.
# Usage: scripts/make-data.sh DIR    (needs sqlite3, and csharp from mono-complete)
set -e
if [ $# -ne 1 ]; then
    echo "usage: $0 DIR" >&2
    exit 2
fi
schema="$(cd "$(dirname "$0")/../src/Database" && pwd)"
mkdir -p "$1/PrivaTor"
dir="$(cd "$1" && pwd)"
for db in Assessee TPAdmin TPIT "Financial Desktop"; do
    sqlite3 "$dir/$db.mdb" < "$schema/$db.sql"
done
TPDBPath="$dir" csharp -e 'var key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(@"Software\Chartered Information System\Shared"); key.SetValue("TPDBPath", Environment.GetEnvironmentVariable("TPDBPath")); key.Close();'
