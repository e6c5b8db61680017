#!/usr/bin/env bash
# Builds SOLDERIO when needed and starts it with Mono (under Xvfb when there is no display).
set -euo pipefail
cd "$(dirname "$0")"
source ./deps.sh
# The users' culture, Spanish (Colombia): dates day/month/year, decimal comma (Mono carries its data).
unset LC_ALL
export LANG=es_CO.UTF-8
exe=src/bin/Release/net48/SOLDERIO.exe
dotnet build src/SOLDERIO.vbproj -c Release -nologo -v q
export MONO_IOMAP=all
if [ -n "${DISPLAY:-}" ]; then exec mono "$exe"; else exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$exe"; fi
