#!/bin/bash
# Starts the stand-ins for the regulator's servers on 127.0.0.1: the reception service
# (stubs/ServicioRecepcion, port 8731), each time anew from its data file Datos.xml, and the SFTP
# server (Debian's openssh-server on port 2222, the FtpPuerto of the config, with the account of
# the seed's mctrFtp row, whose files land in /home/scip, and the host key sftp/clave_servidor whose
# fingerprint is the config's FtpHuellaServidor), unless it answers. Logs: /tmp/scip-*.log.
set -e
cd "$(dirname "$0")"
pkill -f ServicioRecepcion.exe && sleep 1 || true
if ! curl -s -o /dev/null http://127.0.0.1:8731/ServicioRecepcion/; then
  dotnet build -v q ServicioRecepcion >/dev/null
  cp ServicioRecepcion/Datos.xml ServicioRecepcion/bin/Debug/net48/Datos.xml
  # Closes the descriptors it inherits, so that no caller's pipe stays open behind it.
  (for fd in $(ls /proc/$BASHPID/fd); do [ "$fd" -gt 2 ] && eval "exec $fd>&-"; done
   cd ServicioRecepcion/bin/Debug/net48 && exec nohup mono ServicioRecepcion.exe >/tmp/scip-servicio.log 2>&1 </dev/null) &
  for i in $(seq 1 60); do curl -s -o /dev/null http://127.0.0.1:8731/ServicioRecepcion/ && break; sleep 1; done
fi
if ! (exec 3<>/dev/tcp/127.0.0.1/2222) 2>/dev/null; then
  id scip >/dev/null 2>&1 || useradd -m -d /home/scip -s /bin/sh scip
  echo 'scip:scip2026' | chpasswd
  mkdir -p /run/sshd
  chmod 600 sftp/clave_servidor
  (for fd in $(ls /proc/$BASHPID/fd); do [ "$fd" -gt 2 ] && eval "exec $fd>&-"; done
   exec /usr/sbin/sshd -p 2222 -h "$PWD/sftp/clave_servidor" -o ListenAddress=127.0.0.1 -o PasswordAuthentication=yes \
     -o PidFile=/tmp/scip-sshd.pid -E /tmp/scip-sshd.log </dev/null >/dev/null 2>&1)
  for i in $(seq 1 20); do (exec 3<>/dev/tcp/127.0.0.1/2222) 2>/dev/null && break; sleep 1; done
fi
