#!/usr/bin/env bash
# Compila y arranca una parte: bash iniciar.sh FbEditaEtiquetas | MELROLIX
# Sin escritorio (sin DISPLAY) la arranca bajo xvfb-run.
set -euo pipefail
cd "$(dirname "$0")"
case "${1:-}" in
    FbEditaEtiquetas) PROYECTO=001_FbEditaEtiquetas/src ;;
    MELROLIX) PROYECTO=002_MELROLIX/src ;;
    *) echo "uso: bash iniciar.sh FbEditaEtiquetas|MELROLIX" >&2; exit 2 ;;
esac
dotnet build "$PROYECTO/$1.vbproj" -nologo -v q
cd "$PROYECTO/bin/Debug/net48"
export LANG=es_MX.UTF-8 MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then exec mono "$1.exe"; fi
exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$1.exe"
