#!/usr/bin/env python3
"""Stand-in for the SQL Server that the station imports products from (Conectar_SQL, Importar_SQL).

No SQL Server can be had here. This speaks enough TDS 7.x for Mono's System.Data.SqlClient:
prelogin (no encryption), login (user and password checked), a SQL batch, one result set, and an
error. Each query runs on the stand-in's own data, an SQLite database built at start from the SQL
file given with --datos; a query SQLite refuses comes back as a SQL Server error.

    python3 stubs/servidor_tds.py --datos instalacion/origen_sqlserver.sql [--puerto 1433]
"""
import argparse
import socketserver
import sqlite3
import struct

USUARIO, CLAVE = "importador", "Importa26"
COLACION = bytes([0x09, 0x04, 0xD0, 0x00, 0x34])  # Latin1_General_CI_AS


def texto_b(s):
    return bytes([len(s)]) + s.encode("utf-16-le")


def texto_us(s):
    return struct.pack("<H", len(s)) + s.encode("utf-16-le")


def hecho(estado=0, comando=0, filas=0):
    return b"\xfd" + struct.pack("<HHQ", estado, comando, filas)


def error(numero, mensaje, clase=16):
    cuerpo = struct.pack("<iBB", numero, 1, clase) + texto_us(mensaje) + texto_b("TDS") + texto_b("") + struct.pack("<i", 1)
    return b"\xaa" + struct.pack("<H", len(cuerpo)) + cuerpo


def cambio(tipo, nuevo, viejo):
    cuerpo = bytes([tipo]) + texto_b(nuevo) + texto_b(viejo)
    return b"\xe3" + struct.pack("<H", len(cuerpo)) + cuerpo


def resultado(cursor):
    """COLMETADATA, one ROW per row and DONE for the rows of an SQLite cursor."""
    filas = cursor.fetchall()
    nombres = [d[0] for d in cursor.description]
    tipos = []
    for i in range(len(nombres)):
        valores = [f[i] for f in filas if f[i] is not None]
        muestra = valores[0] if valores else ""
        tipos.append(int if isinstance(muestra, int) else float if isinstance(muestra, float) else str)
    salida = b"\x81" + struct.pack("<H", len(nombres))
    for nombre, tipo in zip(nombres, tipos):
        salida += struct.pack("<IH", 0, 0x0009)  # user type, flags: nullable, updatable unknown
        if tipo is int:
            salida += b"\x26\x08"  # INTN(8)
        elif tipo is float:
            salida += b"\x6d\x08"  # FLTN(8)
        else:
            salida += b"\xe7" + struct.pack("<H", 8000) + COLACION  # NVARCHAR(4000)
        salida += texto_b(nombre)
    for fila in filas:
        salida += b"\xd1"
        for valor, tipo in zip(fila, tipos):
            if valor is None:
                salida += b"\xff\xff" if tipo is str else b"\x00"
            elif tipo is int:
                salida += b"\x08" + struct.pack("<q", valor)
            elif tipo is float:
                salida += b"\x08" + struct.pack("<d", valor)
            else:
                dato = str(valor).encode("utf-16-le")
                salida += struct.pack("<H", len(dato)) + dato
    return salida + hecho(0x10, 0xC1, len(filas))


class Sesion(socketserver.BaseRequestHandler):
    def leer_mensaje(self):
        tipo, datos = None, b""
        while True:
            cabecera = self.recibir(8)
            if not cabecera:
                return None, None
            tipo, estado, largo = cabecera[0], cabecera[1], struct.unpack(">H", cabecera[2:4])[0]
            datos += self.recibir(largo - 8)
            if estado & 0x01:
                return tipo, datos

    def recibir(self, n):
        datos = b""
        while len(datos) < n:
            parte = self.request.recv(n - len(datos))
            if not parte:
                return b""
            datos += parte
        return datos

    def enviar(self, tipo, datos):
        paquete, numero = 4096 - 8, 1
        for i in range(0, max(len(datos), 1), paquete):
            trozo = datos[i:i + paquete]
            ultimo = i + paquete >= len(datos)
            self.request.sendall(struct.pack(">BBHHBB", tipo, 1 if ultimo else 0, len(trozo) + 8, 0, numero % 256, 0) + trozo)
            numero += 1

    def prelogin(self):
        opciones = [(0x00, struct.pack(">IH", 0x0F000000, 0)), (0x01, b"\x02"), (0x02, b"\x00"), (0x03, b""), (0x04, b"\x00")]
        posicion, cabeza, cuerpo = 5 * len(opciones) + 1, b"", b""
        for token, dato in opciones:
            cabeza += struct.pack(">BHH", token, posicion + len(cuerpo), len(dato))
            cuerpo += dato
        self.enviar(0x04, cabeza + b"\xff" + cuerpo)

    def login(self, datos):
        def campo(n):
            desde, largo = struct.unpack("<HH", datos[36 + 4 * n:40 + 4 * n])
            return datos[desde:desde + 2 * largo]
        usuario = campo(1).decode("utf-16-le")
        clave = bytes((((b ^ 0xA5) & 0x0F) << 4) | (((b ^ 0xA5) & 0xF0) >> 4) for b in campo(2)).decode("utf-16-le")
        base = campo(8).decode("utf-16-le") or "master"
        if (usuario, clave) != (USUARIO, CLAVE):
            self.enviar(0x04, error(18456, f"Login failed for user '{usuario}'.", 14) + hecho(0x02))
            return False
        reconocer = bytes([1]) + struct.pack(">I", 0x74000004) + texto_b("TDS") + bytes([15, 0, 0, 0])
        respuesta = cambio(1, base, "master") + cambio(4, "4096", "4096")
        respuesta += b"\xad" + struct.pack("<H", len(reconocer)) + reconocer + hecho()
        self.enviar(0x04, respuesta)
        return True

    def handle(self):
        tipo, datos = self.leer_mensaje()
        if tipo != 0x12:
            return
        self.prelogin()
        tipo, datos = self.leer_mensaje()
        if tipo != 0x10 or not self.login(datos):
            return
        while True:
            tipo, datos = self.leer_mensaje()
            if tipo is None:
                return
            if tipo == 0x01:
                # TDS 7.2 and later put ALL_HEADERS (total length first) before the text.
                total = struct.unpack("<I", datos[:4])[0] if len(datos) > 10 and datos[8:10] == b"\x02\x00" else 0
                consulta = datos[total:].decode("utf-16-le")
                try:
                    cursor = self.server.base.execute(consulta)
                    respuesta = resultado(cursor) if cursor.description else hecho(0x10, 0xC3, max(cursor.rowcount, 0))
                except sqlite3.Error as ex:
                    respuesta = error(208 if "no such table" in str(ex) else 102, str(ex)) + hecho(0x02)
                self.enviar(0x04, respuesta)
            elif tipo == 0x06:  # attention: cancel
                self.enviar(0x04, hecho(0x20))
            else:
                self.enviar(0x04, error(50000, f"Tipo de mensaje TDS no soportado: {tipo}") + hecho(0x02))


class Servidor(socketserver.ThreadingTCPServer):
    allow_reuse_address = True
    daemon_threads = True


def main():
    opciones = argparse.ArgumentParser(description=__doc__.splitlines()[0])
    opciones.add_argument("--datos", required=True)
    opciones.add_argument("--puerto", type=int, default=1433)
    args = opciones.parse_args()
    servidor = Servidor(("127.0.0.1", args.puerto), Sesion)
    servidor.base = sqlite3.connect(":memory:", check_same_thread=False)
    with open(args.datos, encoding="utf-8") as guion:
        servidor.base.executescript(guion.read())
    print(f"servidor TDS en 127.0.0.1:{args.puerto}", flush=True)
    servidor.serve_forever()


if __name__ == "__main__":
    main()
