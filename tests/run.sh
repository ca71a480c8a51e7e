#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Mono and Xvfb.
set -e
cd "$(dirname "$0")/.."
dotnet build tests/EyeHospital.Tests -c Release -v q -nologo
cd tests/EyeHospital.Tests/bin/Release/net48
export MONO_IOMAP=all LANG=C
exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3/tools/nunit3-console.exe" --inprocess --noheader EyeHospital.Tests.dll "$@"
