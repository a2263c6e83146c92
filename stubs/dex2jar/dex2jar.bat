#!/bin/bash
# Stand-in for dex2jar's dex2jar.bat: turns the dex in the APK it is given into
# APKNAME_dex2jar.jar beside that APK, handing the work on to Debian's enjarify.
PYTHON=/usr/bin/python3 exec enjarify -f "$1" -o "${1%.*}_dex2jar.jar"
