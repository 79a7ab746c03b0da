#!/usr/bin/env bash
# Builds and starts JK_Pokaz_Zlecen under Mono, on $DISPLAY or, when there is none, under Xvfb.
# Printouts go to c:/JK_Pokaz_Zlecen under the working folder (MONO_IOMAP=all maps c:\JK_Pokaz_Zlecen).
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/src/JKPokazZlecen.vbproj" -nologo -v q >/dev/null
mkdir -p c:/JK_Pokaz_Zlecen
exe="$here/src/bin/Debug/net48/JK_Pokaz_Zlecen.exe"
if [ -n "${DISPLAY:-}" ]; then
  exec env MONO_IOMAP=all mono "$exe"
else
  exec env MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe"
fi
