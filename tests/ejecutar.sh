#!/usr/bin/env bash
# Compila las dos partes y las pruebas, y corre las pruebas (xunit) con Mono bajo Xvfb.
# Termina con la línea "N passed, N failed".
set -uo pipefail
cd "$(dirname "$0")"
dotnet build Pruebas.vbproj -nologo -v q || exit 1
RUNNER=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
cd bin/Debug/net48
LANG=es_MX.UTF-8 MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" \
    mono "$RUNNER" Pruebas.dll -verbose "$@" 2>&1 | grep --line-buffered -v -e "Gtk-WARNING" -e "fallback 'C' locale" -e "X locale modifiers" | tee salida.txt
RC=${PIPESTATUS[0]}
RESUMEN=$(grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*, Skipped: [0-9]*" salida.txt | tail -1)
read -r TOTAL ERRORES FALLAS OMITIDAS <<< "$(echo "$RESUMEN" | tr -dc '0-9 ' | tr -s ' ')"
echo "$(( ${TOTAL:-0} - ${FALLAS:-0} - ${OMITIDAS:-0} )) passed, $(( ${FALLAS:-0} + ${ERRORES:-0} )) failed"
[ -n "$RESUMEN" ] && exit $RC || exit 1
