#!/usr/bin/env bash
# Builds BRILALIN and starts it under Mono in the tr-TR culture, creating its database from
# src/BRILALIN.sql when it is missing. Without a DISPLAY it runs under Xvfb (xvfb-run).
set -e
cd "$(dirname "$0")"
dotnet build src/BRILALIN.vbproj -nologo -v q
# Mono's common application data folder is /usr/share; the program reads welvonex/BRILALIN/BRILALIN.mde there.
db="/usr/share/welvonex/BRILALIN/BRILALIN.mde"
if [ ! -f "$db" ]; then
  mkdir -p "$(dirname "$db")"
  sqlite3 "$db" < src/BRILALIN.sql
fi
export LANG=tr_TR.UTF-8 MONO_IOMAP=all
run=(mono src/bin/Debug/net48/BRILALIN.exe)
if [ -z "$DISPLAY" ]; then run=(xvfb-run -a -s "-screen 0 1280x1024x24" "${run[@]}"); fi
exec "${run[@]}"
