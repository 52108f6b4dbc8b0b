#!/usr/bin/env bash
# Builds the program and its tests, then runs the tests under Xvfb with a home of their own, so
# the program's registry settings (Mono keeps them under ~/.mono) start empty.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/AlreLio.Tests -nologo -v q
runner=$(find "${NUGET_PACKAGES:-$HOME/.nuget/packages}/nunit.consolerunner/3.16.3" -name nunit3-console.exe)
HOME=$(mktemp -d) xvfb-run -a mono "$runner" tests/AlreLio.Tests/bin/Debug/AlreLio.Tests.dll --inprocess --noresult
