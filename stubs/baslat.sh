#!/usr/bin/env bash
# Builds AlriTro and the stubs, starts the Velvoro service stub on 127.0.0.1:$PORT and the SQL Server
# stand-in on 127.0.0.1,$SQLPORT (user $SQLUSER, password $SQLPASS), starts AlriTro with a settings
# file whose central server and local SQL Server are these, and stops both when AlriTro ends.
# Arguments are handed to AlriTro (for example: pos). The run folder is kept between starts.
set -euo pipefail
top=$(cd "$(dirname "$0")/.." && pwd)
PORT=${PORT:-8089}
SQLPORT=${SQLPORT:-14330} SQLUSER=${SQLUSER:-velvoro} SQLPASS=${SQLPASS:-Sql.12345}
RUN=${VELVORO_RUN:-/tmp/velvoro}
for p in src stubs/VelvoroServis stubs/ModulProgrami stubs/SqlSunucu; do dotnet build -nologo -v q "$top/$p" >/dev/null; done
mkdir -p "$RUN/app"
# The settings file the program saved is kept; the plain one of the build is not copied over it.
find "$top/src/bin/Debug" -mindepth 1 -maxdepth 1 ! -name Velvoro.Ayarlar.xml -exec cp -r {} "$RUN/app/" \;
if [ ! -d "$RUN/data" ]; then
  cp -r "$top/stubs/data" "$RUN/data"
  cp "$top/stubs/ModulProgrami/bin/Debug/VelvoroModul.exe" "$RUN/data/Components/"
  cp "$top/src/bin/Debug/AlriTro.exe" "$RUN/data/Components/"
fi
if ! grep -q "127.0.0.1:$PORT" "$RUN/app/Velvoro.Ayarlar.xml" || ! grep -q "127.0.0.1,$SQLPORT" "$RUN/app/Velvoro.Ayarlar.xml"; then
  cat > "$RUN/app/Velvoro.Ayarlar.xml" <<XML
<?xml version="1.0" encoding="utf-8"?>
<VelvoroAyarlar>
  <Dil>Türkçe</Dil>
  <MerkezSunucu>http://127.0.0.1:$PORT</MerkezSunucu>
  <Sunucular><string>http://127.0.0.1:$PORT</string></Sunucular>
  <LocalSql><Adres>127.0.0.1,$SQLPORT</Adres></LocalSql>
</VelvoroAyarlar>
XML
fi
mono "$top/stubs/VelvoroServis/bin/Debug/VelvoroServis.exe" "$PORT" "$RUN/data" > "$RUN/stub.log" 2>&1 &
stub=$!
mono "$top/stubs/SqlSunucu/bin/Debug/SqlSunucu.exe" "$SQLPORT" "$SQLUSER" "$SQLPASS" > "$RUN/sql.log" 2>&1 &
sql=$!
trap 'kill $stub $sql 2>/dev/null' EXIT
sleep 1
cd "$RUN/app"
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then mono AlriTro.exe "$@"; else xvfb-run -a -s "-screen 0 1280x1024x24" mono AlriTro.exe "$@"; fi
