#!/bin/bash
# Starts SmartApkTool under Mono among the stand-ins in stubs/ (see README), building it first
# if needed. Its current folder is stubs/, where dex2jar/ and ATE.snapshot/ stand.
set -e
cd "$(dirname "$0")"
[ -f src/bin/Debug/net48/SignAPK.exe ] || dotnet build src/SignAPK.vbproj -v q -nologo
source stubs/env.sh
cd stubs
mono ../src/bin/Debug/net48/SignAPK.exe
