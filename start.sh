#!/bin/sh
# Builds the program, prepares the working folder run/ with what its Windows paths name
# (stubs/prepare.sh), and starts it with Mono from there.
set -e
cd "$(dirname "$0")"
dotnet build src/VGUIGenerator.vbproj -nologo -v q
mkdir -p run
cd run
sh ../stubs/prepare.sh
MONO_IOMAP=all exec mono ../src/bin/Debug/net48/VGUIGenerator.exe
