#!/usr/bin/env bash
# Builds Agenda Mujer, the audio-capture library, their stand-ins and tests, and runs the tests
# under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build 001_Project1/tests/Project1.Tests -nologo
dotnet build 002_AUDIOCAPTURELib/tests/AUDIOCAPTURELib.Tests -nologo
dotnet build 002_AUDIOCAPTURELib/src/Interop/Interop.AUDIOCAPTURELib.csproj -nologo
dotnet build 002_AUDIOCAPTURELib/example -nologo
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe"
export LANG=es_ES.UTF-8 MONO_IOMAP=all FONTCONFIG_FILE="$PWD/001_Project1/src/bin/Debug/net48/fonts.conf"
xvfb-run -a mono "$runner" \
    001_Project1/tests/Project1.Tests/bin/Debug/net48/Project1.Tests.exe \
    002_AUDIOCAPTURELib/tests/AUDIOCAPTURELib.Tests/bin/Debug/net48/AUDIOCAPTURELib.Tests.dll -noshadow
