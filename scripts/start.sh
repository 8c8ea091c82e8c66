#!/usr/bin/env bash
# Starts the program (002_TELRAREL) with every host it reaches on this machine:
#   1. the database: scripts/db-up.sh (PostgreSQL + the SQL Server stand-in on 127.0.0.1:1433 + db/schema.sql),
#      then the demo rows of scripts/demo-data.sql through scripts/sqlrun into 華山彩印 and 崇源彩印 (/崇源) (a customer
#      who can log in, the settings rows, delivery methods, a product to buy, a small gang-run catalog);
#   2. the FTP host the uploads go to: Debian's pyftpdlib on 127.0.0.1:21 (the port is fixed in the program),
#      user demo / demo, writing into $FTP_DIR;
#   3. the HTTP host of the template pictures: python3 -m http.server on 127.0.0.1:$HTTP_PORT serving $PIC_DIR;
#   4. the program: mono 002_TELRAREL/src/bin/Debug/TELRAREL.exe (arguments passed on: /簡體, /崇源).
# Login with customer code DEMO01, password 1234 (the settings dialog opens on the first start).
set -euo pipefail
ROOT="$(cd "$(dirname "$0")/.." && pwd)"
STATE_DIR="${STATE_DIR:-/tmp/telrarel-hosts}"
FTP_DIR="${FTP_DIR:-$STATE_DIR/ftp}"
PIC_DIR="${PIC_DIR:-$STATE_DIR/pictures}"
HTTP_PORT="${HTTP_PORT:-8000}"
mkdir -p "$STATE_DIR" "$FTP_DIR" "$PIC_DIR"
cd "$ROOT"

[ -f 002_TELRAREL/src/bin/Debug/TELRAREL.exe ] || dotnet build TELRAREL.slnx -nologo -v q
[ -f scripts/sqlrun/bin/Debug/SqlRun.exe ] || dotnet build scripts/sqlrun/SqlRun.vbproj -nologo -v q
scripts/db-up.sh
for db in 華山彩印 崇源彩印; do mono scripts/sqlrun/bin/Debug/SqlRun.exe scripts/demo-data.sql "$db"; done
# the file tree starts at the Desktop and the documents folder: a design file to send
mkdir -p "$HOME/Desktop"
[ -e "$HOME/Desktop/示範名片.cdr" ] || echo "demo design" >"$HOME/Desktop/示範名片.cdr"

running() { [ -f "$1" ] && kill -0 "$(cat "$1")" 2>/dev/null; }
if ! running "$STATE_DIR/ftp.pid"; then
  /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 21 -w -d "$FTP_DIR" -u demo -P demo >"$STATE_DIR/ftp.log" 2>&1 &
  echo $! >"$STATE_DIR/ftp.pid"
fi
if ! running "$STATE_DIR/http.pid"; then
  python3 -m http.server "$HTTP_PORT" --bind 127.0.0.1 --directory "$PIC_DIR" >"$STATE_DIR/http.log" 2>&1 &
  echo $! >"$STATE_DIR/http.pid"
fi

export MONO_IOMAP=all
# with no input method on the display (Xvfb), Mono's X11 keyboard crashes in Xutf8LookupString at the first key
export MONO_WINFORMS_XIM_STYLE=disabled
exec mono 002_TELRAREL/src/bin/Debug/TELRAREL.exe "$@"
