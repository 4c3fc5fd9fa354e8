#!/usr/bin/env bash
# Builds Big Slick Mobile, its stand-ins and its tests, then runs the tests under Mono on a virtual
# display. The program keeps its files at fixed paths under /Program Files and /My Documents/Big Slick,
# so the tests run in a mount namespace of their own with empty folders there, and leave the machine's
# files alone.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/tests/BigSlickMobile.Tests.vbproj" -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
export MONO_IOMAP=all ALSA_CONFIG_PATH="/usr/share/alsa/alsa.conf:$here/tests/alsa-sink.conf"
mkdir -p "/Program Files" "/My Documents/Big Slick"
exec unshare --mount sh -c 'mount -t tmpfs tmpfs "/Program Files" && mount -t tmpfs tmpfs "/My Documents/Big Slick" && mkdir "/Program Files/Big Slick Mobile" &&
    exec timeout 900 xvfb-run -a -s "-screen 0 1024x768x24" mono "$0" "$1" -parallel none' \
    "$runner" "$here/tests/bin/Debug/net48/BigSlickMobile.Tests.dll"
