#!/usr/bin/env bash
# Stand-in for the serial cable to the unit: socat makes a pseudo-terminal, linked as
# /dev/ttyS_COM1, and joins it to the unit's stand-in (stubs/unit), which keeps its settings in
# the file given as the first argument. Mono lists /dev/ttyS* as serial ports, and the program
# takes only a port whose name holds "COM".
exec socat pty,raw,echo=0,link=/dev/ttyS_COM1 EXEC:"mono $(dirname "$0")/unit/bin/Debug/net48/Unit.exe $1"
