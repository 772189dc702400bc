#!/usr/bin/env bash
# Starts the reporting program (004) under Mono on the demo installation in demo/ (written by
# stubs/Demo when missing): builds it if needed, then runs it on the user's display, or inside
# Xvfb where there is none. Arguments go to the program ("True": test mode). Mail sent from the
# program lands in demo/outbox.
set -e
cd "$(dirname "$0")"
dotnet build 004_REPORTEADOR/src/REPORTEADOR.vbproj -nologo -v q -clp:ErrorsOnly
[ -d demo/registry ] || bash stubs/Demo/make-demo.sh demo
mkdir -p demo/outbox
export MONO_IOMAP=all MONO_REGISTRY_PATH="$PWD/demo/registry" MAPI_OUTBOX="$PWD/demo/outbox"
exe=004_REPORTEADOR/src/bin/Debug/net48/REPORTEADOR.exe
if [ -n "${DISPLAY:-}" ]; then
  exec mono "$exe" "$@"
else
  exec xvfb-run -a -s "-screen 0 1280x900x24" mono "$exe" "$@"
fi
