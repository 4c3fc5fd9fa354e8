#!/usr/bin/env bash
# Starts Big Slick Mobile on the current DISPLAY: builds it if needed, installs the shipped files
# where the device's installer put them, then runs it under Mono.
set -e
here=$(cd "$(dirname "$0")" && pwd)
dotnet build "$here/src/BigSlickMobile.vbproj" -nologo -v q
app="/Program Files/Big Slick Mobile"
docs="/My Documents/Big Slick"
mkdir -p "$app" "$docs"
# The program turns the temp file into Default_Tournament.tmt only when that is missing.
cp "$here/src/Data/TempDefault_Tournament.tmt" "$app/"
cp -n "$here"/src/Data/*.wav "$here"/src/Data/*.jpg "$docs/"
export MONO_IOMAP=all FONTCONFIG_FILE="$here/src/fonts.conf"
if [ ! -e /proc/asound/cards ] || grep -q "no soundcards" /proc/asound/cards; then
    export ALSA_CONFIG_PATH="/usr/share/alsa/alsa.conf:$here/stubs/alsa-null.conf"
fi
exec mono "$here/src/bin/Debug/net48/BigSlickMobile.exe" "$@"
