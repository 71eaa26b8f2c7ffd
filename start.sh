#!/bin/sh
# Builds and starts Pririro under Mono with the stand-ins of stubs/. PRIRIRO_PRINTER names the
# printer's folder; when none is given, a fresh one is made from the sample printer.
cd "$(dirname "$0")" || exit 1
if [ -z "$PRIRIRO_PRINTER" ]; then
    PRIRIRO_PRINTER=$(mktemp -d)
    cp stubs/printer/state.txt "$PRIRIRO_PRINTER"
fi
export PRIRIRO_PRINTER PRIRIRO_SYSTEM_DIR="$PWD/stubs" MONO_IOMAP=all
dotnet build -nologo -v q Pririro/src && exec mono Pririro/src/bin/Debug/net48/Pririro.exe
