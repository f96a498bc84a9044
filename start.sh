#!/bin/sh
# Starts MRef: builds it, puts the shipped preset REF-0.MRF into ~/Education when it is not there
# yet (never over a user's file), and runs it under Mono from the program's folder, which holds
# the help pages (MRefhlp/). Without a display it runs under xvfb-run.
set -e
cd "$(dirname "$0")"
dotnet build src/MRef.vbproj -c Release -v q -nologo
mkdir -p "$HOME/Education"
[ -e "$HOME/Education/REF-0.MRF" ] || cp src/Education/REF-0.MRF "$HOME/Education/"
cd src/bin/Release/net48
export MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then exec mono MRef.exe; fi
exec xvfb-run -a -s "-screen 0 1280x900x24" mono MRef.exe
