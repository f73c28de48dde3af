#!/bin/bash
# Starts VACAF on this display over a scratch copy of the Steam stand-in in stubs/,
# since its pages delete files there.
set -e
cd "$(dirname "$0")"
dotnet build -nologo -v q src/VACAF.vbproj
scratch=$(mktemp -d)
cp -r stubs/steam "$scratch/Steam"
key="$scratch/registry/LocalMachine/software/valve/steam"
mkdir -p "$key"
printf '<values>\n<value name="InstallPath"\ntype="string">%s</value>\n</values>\n' "$scratch/Steam" > "$key/values.xml"
PATH="$PWD/stubs:$PATH" MONO_IOMAP=all MONO_REGISTRY_PATH="$scratch/registry" exec mono src/bin/Debug/net48/VACAF.exe
