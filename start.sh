#!/bin/sh
# Builds the program, prepares the working folder run/ with what its Windows paths name, and
# starts it with Mono from there. Arguments are passed to Mono after the program (none needed).
set -e
cd "$(dirname "$0")"
dotnet build src/VGUIGenerator.vbproj -nologo -v q
mkdir -p run/C:/Windows "run/C:/Program Files/Steam"
touch "run/C:/Program Files/Steam/Steam.exe"
cp stubs/launcher.sh "run/C:/Program"
cp stubs/launcher.sh "run/C:\\Program"
chmod +x "run/C:/Program" "run/C:\\Program"
cd run
MONO_IOMAP=all exec mono ../src/bin/Debug/net48/VGUIGenerator.exe "$@"
