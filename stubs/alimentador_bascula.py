#!/usr/bin/env python3
"""Stand-in for the scale (or the platform) on a serial port.

Makes a pseudo-terminal pair with Debian's socat: the program opens PUERTO (PTOBASCULA of the demo
data, /tmp/ttyBASCULA) and this feeder writes on the other end. Like a scale that sends a reading
when the load is stable, it sends one frame per weight it is given, 'ST,GS,' then the weight in
kilograms in seven columns with two decimals, then ' kg' and a line feed. The weights come from the
command line (the pair then stays open until the feeder is stopped) or one per line on standard
input (the pair closes when the input ends).

    python3 stubs/alimentador_bascula.py [--puerto /tmp/ttyBASCULA] [--espera 3] [PESO ...]
"""
import argparse
import os
import signal
import subprocess
import sys
import time


def trama(peso):
    return f"ST,GS,{peso:7.2f} kg\n".encode("ascii")


def main():
    opciones = argparse.ArgumentParser(description=__doc__.splitlines()[0])
    opciones.add_argument("--puerto", default="/tmp/ttyBASCULA")
    opciones.add_argument("--espera", type=float, default=3.0, help="seconds before each weight given on the command line")
    opciones.add_argument("pesos", nargs="*", type=float)
    args = opciones.parse_args()
    extremo = args.puerto + ".alimentador"
    socat = subprocess.Popen(["socat", f"pty,raw,echo=0,link={args.puerto}", f"pty,raw,echo=0,link={extremo}"])
    signal.signal(signal.SIGTERM, lambda *_: sys.exit(0))
    try:
        while not (os.path.exists(args.puerto) and os.path.exists(extremo)):
            time.sleep(0.05)
        print(f"báscula en {args.puerto}", flush=True)
        with open(extremo, "wb", buffering=0) as salida:
            for peso in args.pesos:
                time.sleep(args.espera)
                salida.write(trama(peso))
            if args.pesos:
                while True:
                    time.sleep(1)
            for linea in sys.stdin:
                if linea.strip():
                    salida.write(trama(float(linea)))
    except KeyboardInterrupt:
        pass
    finally:
        socat.terminate()


if __name__ == "__main__":
    main()
