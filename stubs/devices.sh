# Device stand-ins of a POS machine for the run folder $1 (sourced by run.sh; tests run it too):
#  - printers: cupsd with a cups-pdf queue under each printer name the database names
#    (PERIPHERAL_CONF rows 2 and 7), the first the default; printouts land as PDF in ~/PDF
#  - customer display: a pseudo-terminal linked as the port row 9 names, its bytes appended to
#    display.log; libptyserial.so (LD_PRELOAD) gives it the modem lines Mono's SerialPort sets
#  - invoice printer: the port row 1 names, a plain file that collects the bytes written
#  - cash drawer: WinIo port writes logged to WinIo.log; Oracle's exp on PATH
run=$(cd "$1" && pwd)
root=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
q() { mariadb -h127.0.0.1 -P"${RES_POS_DB_PORT:-3307}" -uSA -pYOUR_PASSWORD RES_POS -N -e "$1"; }
pgrep -x cupsd >/dev/null || cupsd
for name in $(q "SELECT MACHINE_NAME FROM PERIPHERAL_CONF WHERE PERIPHERAL_ID IN (2, 7) AND MACHINE_NAME IS NOT NULL"); do
  lpstat -p "$name" >/dev/null 2>&1 || lpadmin -p "$name" -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_noopt.ppd
  lpstat -d 2>/dev/null | grep -q ': ' || lpadmin -d "$name"
done
port=$(q "SELECT CONN_PORT_ID FROM PERIPHERAL_CONF WHERE PERIPHERAL_ID = 9")
if [ -n "$port" ] && ! pgrep -f "link=$run/$port " >/dev/null; then
  setsid socat -u pty,raw,echo=0,link="$run/$port" OPEN:"$run/display.log",creat,append </dev/null >/dev/null 2>&1 &
  for _ in $(seq 1 50); do [ -e "$run/$port" ] && break; sleep 0.1; done
fi
port=$(q "SELECT CONN_PORT_ID FROM PERIPHERAL_CONF WHERE PERIPHERAL_ID = 1")
touch "$run/${port:-COM4}"
ln -sfn c:/RES_POS/libptyserial.so "$run/libptyserial.so"
export LD_PRELOAD="$run/libptyserial.so" WINIO_LOG="$run/WinIo.log" PATH="$root/stubs/oracle:$PATH"
