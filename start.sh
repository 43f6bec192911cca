#!/bin/bash
# Starts the built kiosk under Mono in run/, which holds C:/Cipa/ with the sounds and the database
# (made from src/Cipa/Cipa2021.sql on the first start; the votes stay from one start to the next).
set -e
raiz=$(cd "$(dirname "$0")" && pwd)
mkdir -p "$raiz/run/C:/Cipa"
cp "$raiz"/src/Cipa/*.wav "$raiz/run/C:/Cipa/"
[ -f "$raiz/run/C:/Cipa/Cipa2021.accdb" ] || sqlite3 "$raiz/run/C:/Cipa/Cipa2021.accdb" < "$raiz/src/Cipa/Cipa2021.sql"
cd "$raiz/run"
MONO_IOMAP=all exec mono "$raiz/src/bin/Debug/net48/Cipa2021.exe"
