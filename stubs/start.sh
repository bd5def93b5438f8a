#!/bin/bash
# Stand-in for the installer and for the rest of the suite that fills the database: makes a work
# folder, writes the registry values the programs read, makes the database from the shipped
# schema and the seed rows in stubs/, then starts a program from bin/ with mono.
#   stubs/start.sh [YDdrjt00 | YDdrjt01 args...]      (work folder: $YD_WORK, else ~/YDwork)
set -e
root=$(cd "$(dirname "$0")/.." && pwd)
work=${YD_WORK:-$HOME/YDwork}
mkdir -p "$work/temp"
reg="$HOME/.mono/registry/CurrentUser/software/yd/common"
mkdir -p "$reg"
cat > "$reg/values.xml" <<XML
<values>
<value name="TempPath" type="string">$work/temp/</value>
<value name="DBPath" type="string">$work/</value>
</values>
XML
rm -f "$work/YukaidrDB.mdb"
cat "$root/YDComMbsd/YukaidrDB.sql" "$root/stubs/seed.sql" | sqlite3 "$work/YukaidrDB.mdb"
program=${1:-YDdrjt00}
shift || true
[ -f "$root/bin/$program.exe" ] || dotnet build "$root/YDdrjt.sln" -v q -nologo
export MONO_IOMAP=all
exec mono "$root/bin/$program.exe" "$@"
