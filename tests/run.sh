#!/usr/bin/env bash
# Builds the program, its stand-ins and the tests, then runs every test under Mono and Xvfb.
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/RenreFen.Tests/RenreFen.Tests.vbproj -nologo -v q
cd tests/RenreFen.Tests/bin/Debug/net48
# -noappdomain: unloading the tests' AppDomain at the end now and then hangs Mono (its timer thread spins).
LANG=en_US.UTF-8 MONO_IOMAP=all xvfb-run -a mono xunit.console.exe RenreFen.Tests.dll -noshadow -noappdomain
