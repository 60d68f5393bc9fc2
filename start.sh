#!/bin/sh
# Starts the color scheme editor with Mono. The regedit stand-in goes on PATH, and where the
# current user's registry holds no CAD program data yet, the stand-in data is imported first.
set -e
cd "$(dirname "$0")"
dotnet build stubs/regedit -nologo -v q
dotnet build src -nologo -v q
export PATH="$PWD/stubs/regedit:$PATH" MONO_IOMAP=all
regedit /e /dev/null 'HKEY_CURRENT_USER\Software\Autodesk\Inventor' 2>/dev/null || regedit stubs/cad-registry.reg
exec mono src/bin/Debug/net48/InventorColorSchemeEditor.exe
