#!/bin/sh
# Installs what the program needs from Debian's packages (Mono, Xvfb, xauth), then builds the
# project named as the argument (src or tests) in Release.
set -e
cd "$(dirname "$0")"
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! command -v xauth >/dev/null; then
    [ "$(id -u)" = 0 ] || SUDO=sudo
    $SUDO apt-get update
    DEBIAN_FRONTEND=noninteractive $SUDO apt-get install -y mono-complete xvfb xauth
fi
dotnet build "$1" -c Release
