#!/usr/bin/env bash
# Builds iPocket, makes iPocket.sdf beside iPocket.exe from the schema and the sample office data,
# lays out /iPocket (forms.txt) and /iFTPClient (the FTP client stand-in), and starts the program.
set -e
cd "$(dirname "$0")"
dotnet build src/iPocket.vbproj -nologo -v q
dotnet build stubs/iFTPClient/iFTPClient.vbproj -nologo -v q
out=src/bin/Debug/net48
[ -f "$out/iPocket.sdf" ] || cat src/iPocket.sql stubs/OfficeData/office.sql | sqlite3 "$out/iPocket.sdf"
mkdir -p /iPocket /iFTPClient
[ -f /iPocket/forms.txt ] || cp stubs/OfficeData/forms.txt /iPocket/
cp stubs/iFTPClient/bin/Debug/net48/iFTPClient.exe /iFTPClient/
MONO_IOMAP=all exec mono "$out/iPocket.exe"
