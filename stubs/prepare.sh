#!/bin/sh
# Lays out, in the current folder, what the program's Windows paths name when it runs under
# MONO_IOMAP=all: reading and writing map "C:\Program Files\Steam\Steam.exe" to
# C:/Program Files/Steam/Steam.exe, while File.Exists and Shell's check look for the literal
# backslashed name. So the Steam file and the launcher stand-in (for the programs under
# C:\Program Files) are copied under both spellings. It also makes the user's application data
# folder, where the program keeps its log, which Windows always has.
here=$(cd "$(dirname "$0")" && pwd)
mkdir -p "C:/Program Files/Steam" "${XDG_CONFIG_HOME:-$HOME/.config}"
touch "C:/Program Files/Steam/Steam.exe" 'C:\Program Files\Steam\Steam.exe'
for name in C:/Program 'C:\Program'; do
    cp "$here/launcher.sh" "$name"
    chmod +x "$name"
done
