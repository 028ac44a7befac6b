#!/bin/bash
# Starts the stand-ins for the regulator's servers on 127.0.0.1, unless they already answer:
# the reception service (stubs/ServicioRecepcion, port 8731). Logs go to /tmp/scip-*.log.
set -e
cd "$(dirname "$0")"
if ! curl -s -o /dev/null http://127.0.0.1:8731/ServicioRecepcion/; then
  dotnet build -v q ServicioRecepcion >/dev/null
  # Closes the descriptors it inherits, so that no caller's pipe stays open behind it.
  (for fd in $(ls /proc/$BASHPID/fd); do [ "$fd" -gt 2 ] && eval "exec $fd>&-"; done
   cd ServicioRecepcion/bin/Debug/net48 && exec nohup mono ServicioRecepcion.exe >/tmp/scip-servicio.log 2>&1 </dev/null) &
  for i in $(seq 1 60); do curl -s -o /dev/null http://127.0.0.1:8731/ServicioRecepcion/ && break; sleep 1; done
fi
