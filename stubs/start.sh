#!/usr/bin/env bash
# Startet die Törnverwaltung unter Mono. Der Programmordner ist der Datenordner: fehlende .mdb-Dateien
# (hier SQLite-Dateien, siehe stubs/OleDb.vb) entstehen dort aus den Schemas in Datenbank/.
set -e
here=$(cd "$(dirname "$0")/.." && pwd)
src="$here/WindowsApplication1"
dotnet build -v q -nologo "$src/WindowsApplication1.vbproj" >/dev/null
bin="$src/bin/Debug/net48"
for db in Toernverwaltung:Toernverwaltung ToernverwaltungNeu:Toernverwaltung Ausbildung:Ausbildung AusbildungNeu:Ausbildung Export:Export; do
  [ -f "$bin/${db%%:*}.mdb" ] || sqlite3 "$bin/${db%%:*}.mdb" < "$src/Datenbank/${db##*:}.sql"
done
bash "$here/stubs/drucker.sh"
cd "$bin"
MONO_IOMAP=all LANG=de_AT.UTF-8 exec mono WindowsApplication1.exe "$@"
