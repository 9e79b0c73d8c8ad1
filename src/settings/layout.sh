#!/usr/bin/env bash
# Lays out the settings files in the working folder $1 under the paths the code names. Mono's
# MONO_IOMAP maps a Windows path such as c:\xrd\ipvx.dat to c:/xrd/ipvx.dat only where the
# file is opened as it is; a file opened for writing would be made under its literal name, so
# each literal name is a link to the file under the mapped path.
set -e
s=$(cd "$(dirname "$0")" && pwd)
cd "$1"
mkdir -p c:/xrd c:/windows/system c:/windows/system32 c:/windows/temp C:/Users/Public/logbook
cp "$s/ipvx.dat" "$s/xrd_angle.dat" "$s/m_page_Hd.txt" c:/xrd/
cp "$s/sysd.con" c:/windows/system/
cp "$s/def.dat" c:/windows/temp/
cp "$s/logfile.dat" C:/Users/Public/logbook/
for f in c:/xrd/ipvx.dat c:/xrd/xrd_angle.dat c:/xrd/m_page_Hd.txt c:/windows/system/sysd.con \
    c:/windows/temp/def.dat c:/windows/system32/xrdPassWord.dat C:/Users/Public/logbook/logfile.dat; do
    ln -s "$f" "${f//\//\\}"
done
