#!/usr/bin/env bash
# Starts a program of the POS with the stand-ins of a POS machine:
#   stubs/run.sh pos | launcher | autodump DAYS
# Builds the solution if it is not built, brings the stand-in database up, lays out the run folder
# (RES_POS_RUN, default run/pos: drive C:, see layout.sh), sets up the devices (devices.sh) and
# starts the program there under the current display, with the font stand-ins of fonts.conf.
set -eu
root=$(cd "$(dirname "$0")/.." && pwd)
run=${RES_POS_RUN:-$root/run/pos}
[ -f "$root/004_RestaurantPOSFPayBill/src/bin/Debug/Restaurant_POS_F_PayBill.exe" ] || dotnet build "$root/RestaurantPOS.slnx"
bash "$root/stubs/mariadb/start-db.sh"
bash "$root/stubs/layout.sh" "$run"
source "$root/stubs/devices.sh" "$run"
export FONTCONFIG_FILE="$root/stubs/fonts.conf"
cd "$run"
case "${1:-pos}" in
  pos) exec c:/RES_POS/Restaurant_POS_F_PayBill c:/RES_POS/Restaurant_POS_F_PayBill.exe ;;  # the runtime named as the POS (layout.sh)
  launcher) exec mono c:/RES_POS/CheckDBConnection.exe ;;
  autodump) exec mono c:/RES_POS/AutoDumpDB.exe "${2:-7}" ;;
esac
