#!/bin/bash
# Starts PDASync on this machine as on its Windows Mobile device (build first: dotnet build PCBD.sln).
# Lays out the device's folders the program names (\Archivos de Programa\PDASync, \My Documents,
# \Windows\tmail.exe) and runs it with MONO_IOMAP=all, which maps those paths to /Archivos de
# Programa/PDASync, /My Documents and /Windows.
set -e
ARREL="$(cd "$(dirname "$0")/.." && pwd)"
PROGRAMA="/Archivos de Programa/PDASync"

mkdir -p "$PROGRAMA" "/My Documents" /Windows
cp -r "$ARREL/002_PDASync/src/bin/Debug/net48/." "$PROGRAMA/"
cp "$ARREL/002_PDASync/src/Config.txt" "$PROGRAMA/"
cp "$ARREL/stubs/WindowsMobile/tmail/bin/Debug/net48/tmail.exe" /Windows/tmail.exe

cd "$PROGRAMA"
MONO_IOMAP=all exec mono "$PROGRAMA/PDASync.exe"
