#!/usr/bin/env bash
# Starts the program here: builds if needed, links the program's COM1 to the PLC stand-in through a
# pair of pseudo-terminals, makes the PDF printer, and runs AsphaltPlant.exe with Mono from its own
# folder. Lines typed here go to the PLC stand-in, e.g. "HR0007 0021" or "DM2300 0830 0001 0300".
set -euo pipefail
top=$(cd "$(dirname "$0")" && pwd)
dotnet build -v q -nologo "$top/src" >/dev/null
dotnet build -v q -nologo "$top/stubs/PlcStandIn" >/dev/null
"$top/pdf-printer.sh"
cd "$top/src/bin/Debug/net48"
trap 'kill $(jobs -p) 2>/dev/null || true' EXIT
socat pty,raw,echo=0,link=COM1 pty,raw,echo=0,link=PLC1 &
for i in $(seq 50); do [ -e COM1 ] && [ -e PLC1 ] && break; sleep 0.1; done
exec 3<&0
mono "$top/stubs/PlcStandIn/bin/Debug/net48/PlcStandIn.exe" PLC1 <&3 &
export MONO_IOMAP=all LANG=C.UTF-8
if [ -n "${DISPLAY:-}" ]; then
  mono AsphaltPlant.exe
else
  xvfb-run -a -s "-screen 0 1400x900x24" mono AsphaltPlant.exe
fi
