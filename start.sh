#!/bin/sh
# Builds and starts the program, on $DISPLAY or else in a new Xvfb display. The accounts go
# under $UserProfile\AppData\local\Lorvotia\CMN\, with UserProfile the home folder unless set.
set -e
cd "$(dirname "$0")"
./build.sh src
export UserProfile="${UserProfile:-$HOME}" MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then
    exec mono src/bin/Release/net48/CalculmentalLorvotia.exe
fi
exec xvfb-run -a -s "-screen 0 1024x768x24" mono src/bin/Release/net48/CalculmentalLorvotia.exe
