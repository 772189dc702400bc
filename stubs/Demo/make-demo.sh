#!/usr/bin/env bash
# Writes a demo installation of the reporting program into DIR (created when missing): builds the
# demo program (incremental, so quick when nothing changed) and runs it with Mono's file registry
# at DIR/registry. Start the program on it with MONO_IOMAP=all MONO_REGISTRY_PATH=DIR/registry.
set -euo pipefail
if [ $# -ne 1 ]; then
  echo "usage: $0 DIR" >&2
  exit 2
fi
here="$(cd "$(dirname "$0")" && pwd)"
[ -d "$1" ] || mkdir -p "$1"
dir="$(cd "$1" && pwd)"
dotnet build "$here/Demo.vbproj" -nologo -v q -clp:ErrorsOnly >/dev/null ||
  { dotnet build "$here/Demo.vbproj" -nologo -v q -clp:ErrorsOnly; exit 1; }
MONO_REGISTRY_PATH="$dir/registry" MONO_IOMAP=all mono "$here/bin/Debug/net48/Demo.exe" "$dir"
