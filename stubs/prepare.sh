#!/bin/sh
# Lays out, in the current folder, what the program's Windows paths name when it runs under
# MONO_IOMAP=all: reading and writing map "C:\Windows\VG_Log.log" to C:/Windows/VG_Log.log,
# while File.Exists and Shell's check look for the literal backslashed name. So each path is
# here under both spellings: the log's folder name links to its literal name, so the log
# exists under both once the program writes it; the Steam file and the launcher stand-in
# (for the programs under C:\Program Files) are copied under both.
here=$(cd "$(dirname "$0")" && pwd)
mkdir -p C:/Windows "C:/Program Files/Steam"
[ -L C:/Windows/VG_Log.log ] || ln -sf '../../C:\Windows\VG_Log.log' C:/Windows/VG_Log.log
touch "C:/Program Files/Steam/Steam.exe" 'C:\Program Files\Steam\Steam.exe'
for name in C:/Program 'C:\Program'; do
    cp "$here/launcher.sh" "$name"
    chmod +x "$name"
done
