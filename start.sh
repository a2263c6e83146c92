#!/bin/bash
# Starts SmartApkTool under Mono, building it first if needed.
set -e
cd "$(dirname "$0")"
[ -f src/bin/Debug/net48/SignAPK.exe ] || dotnet build src/SignAPK.vbproj -v q -nologo
export MONO_IOMAP=all
exec mono src/bin/Debug/net48/SignAPK.exe
