#!/usr/bin/env bash
# Starts XPLORE: builds it, lays out its settings files in the working folder work/ under the
# paths the code names (on the first run only; later runs keep what the program wrote), then
# runs it there under Mono.
set -e
here=$(cd "$(dirname "$0")" && pwd)
work=$here/work
dotnet build "$here/src" -nologo -v q
if [ ! -d "$work" ]; then
    mkdir "$work"
    "$here/src/settings/layout.sh" "$work"
fi
cd "$work"
export MONO_IOMAP=all FONTCONFIG_FILE=$here/fonts.conf PATH=$here/stubs:$PATH
exec mono "$here/src/bin/Debug/net48/XPLORE.exe"
