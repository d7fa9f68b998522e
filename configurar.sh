#!/usr/bin/env bash
# Prepara esta máquina (Debian, como root) para las dos partes: instala lo que falte, arranca
# Firebird y CUPS, crea la base de datos con el esquema y los datos de demostración, el usuario de
# los programas, los valores del registro y la licencia de prueba de esta máquina.
# Se puede ejecutar otra vez: la base de datos se vuelve a crear.
set -euo pipefail
cd "$(dirname "$0")"

PAQUETES="mono-complete xvfb xauth firebird3.0-server firebird3.0-utils cups printer-driver-cups-pdf
          socat mariadb-server python3 imagemagick poppler-utils xdotool"
FALTAN=$(for p in $PAQUETES; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$FALTAN" ]; then
    apt-get update -q
    DEBIAN_FRONTEND=noninteractive apt-get install -y -q $FALTAN
fi

# --- Firebird -----------------------------------------------------------------------------------
FB_SERVIDOR=localhost
FB_BASEDATOS=/var/lib/firebird/3.0/data/melrolix.fdb
FB_USUARIO=MELROLIX
FB_CLAVE=Etiquetas26
. /etc/firebird/3.0/SYSDBA.password
if ! pgrep -x firebird >/dev/null; then
    mkdir -p /run/firebird3.0 && chown firebird:firebird /run/firebird3.0
    runuser -u firebird -- /usr/sbin/fbguard -daemon -forever
    for i in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/3050) 2>/dev/null && break; sleep 1; done
fi
SYSDBA="isql-fb -q -user SYSDBA -password $ISC_PASSWORD"
[ -f "$FB_BASEDATOS" ] && echo "DROP DATABASE;" | $SYSDBA "localhost:$FB_BASEDATOS"
# El usuario de los programas se crea desde una base de datos de paso, y él crea la suya.
printf "CREATE DATABASE 'localhost:/var/lib/firebird/3.0/data/usuarios.fdb';
CREATE OR ALTER USER $FB_USUARIO PASSWORD '$FB_CLAVE';
GRANT CREATE DATABASE TO USER $FB_USUARIO;
COMMIT;
DROP DATABASE;\n" | $SYSDBA
{ echo "CREATE DATABASE 'localhost:$FB_BASEDATOS' DEFAULT CHARACTER SET UTF8;"; cat instalacion/esquema.sql instalacion/datos_demo.sql; } \
    | isql-fb -q -b -user "$FB_USUARIO" -password "$FB_CLAVE"

# --- Registro de Mono y licencia de prueba ------------------------------------------------------
export FB_SERVIDOR FB_BASEDATOS FB_USUARIO FB_CLAVE
mapfile -t LICENCIA < <(csharp instalacion/registro.cs)
# Código de bloqueo de esta máquina, como lo arma ObtenerCodigo con lo que responde stubs/WMI.vb:
# la memoria en bytes y el nombre del equipo.
MEMORIA=$(( $(awk '/^MemTotal:/ {print $2}' /proc/meminfo) * 1024 ))
EQUIPO=$(hostname)
CODIGO="${MEMORIA:1:3}${EQUIPO: -1}${MEMORIA: -3}${EQUIPO:0:2}"
CODIGO="${CODIGO:0:8}"
echo "INSERT INTO LICENCIA (CODIGO, INICIO, ACTIVACION, FECHA) VALUES ('$CODIGO', CURRENT_DATE, '${LICENCIA[0]}', '${LICENCIA[1]}'); COMMIT;" \
    | isql-fb -q -b -user "$FB_USUARIO" -password "$FB_CLAVE" "localhost:$FB_BASEDATOS"

# --- CUPS con una cola PDF (las etiquetas impresas quedan en ~/PDF) ------------------------------
pgrep -x cupsd >/dev/null || cupsd
for i in $(seq 30); do lpstat -r >/dev/null 2>&1 && break; sleep 1; done
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd -E
lpadmin -d PDF

# --- MariaDB: origen de la importación por MySQL -------------------------------------------------
pgrep -x mariadbd >/dev/null || service mariadb start
mysql < instalacion/origen_mysql.sql

# --- Sustituto de SQL Server (stubs/servidor_tds.py) en 127.0.0.1:1433 -----------------------------
pkill -f stubs/servidor_tds.py || true
nohup python3 stubs/servidor_tds.py --datos instalacion/origen_sqlserver.sql > /tmp/servidor_tds.log 2>&1 &
for i in $(seq 30); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.5; done

echo "Listo: base de datos $FB_BASEDATOS, usuario $FB_USUARIO, código de bloqueo $CODIGO."
