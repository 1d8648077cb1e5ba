#!/usr/bin/env bash
# Lays out a run folder that stands in for drive C: of a POS machine.
#   stubs/layout.sh DIR
# DIR/c:/RES_POS/ gets the install files shipped in 004_RestaurantPOSFPayBill/RES_POS/ (POS.conf,
# placeholder gifs), Report/ and DB_BACKUP/, and the built programs when they exist.
# Mono on Linux takes a backslash as part of a file name, so the code's own spellings of its paths
# (c:\RES_POS\POS.conf, C:\RES_POS\stop2.gif, ...) are added as links with exactly those names;
# a program started with DIR as its working folder then finds them.
set -eu
here=$(cd "$(dirname "$0")/.." && pwd)
dir=$1
res="$dir/c:/RES_POS"
mkdir -p "$res/Report" "$res/DB_BACKUP"
cp -f "$here"/004_RestaurantPOSFPayBill/RES_POS/* "$res/"
for bin in "$here"/004_RestaurantPOSFPayBill/src/bin/Debug "$here"/005_CheckDBConnection/src/bin/Debug "$here"/002_ConsoleApplication1/src/bin/Debug; do
  [ -d "$bin" ] && cp -rf "$bin"/. "$res/"
done
# Mono names a process after its runtime binary, so the POS runs through a hard link (or copy) of the
# runtime named as the program: its one-copy check (GetProcessesByName) then counts a second POS.
mono=$(readlink -f "$(command -v mono)")
ln -f "$mono" "$res/Restaurant_POS_F_PayBill" 2>/dev/null || cp -f "$mono" "$res/Restaurant_POS_F_PayBill"
# The backup timer shells c:\\RES_POS\\AutoDumpDB.exe (doubled backslashes) and needs it executable.
[ -f "$res/AutoDumpDB.exe" ] && chmod +x "$res/AutoDumpDB.exe" && ln -sfn c:/RES_POS/AutoDumpDB.exe "$dir/c:\\\\RES_POS\\\\AutoDumpDB.exe"
ln -sfn c: "$dir/C:"
for name in POS.conf stop2.gif Check_32_Bluelight.gif DB_BACKUP Report; do
  for drive in c C; do ln -sfn "c:/RES_POS/$name" "$dir/$drive:\\RES_POS\\$name"; done
done
