#!/usr/bin/env bash
# Builds every project of the repository; "./build.sh test" then runs all the tests under Mono.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build TapManager.sln -nologo -v quiet
# Stand-ins beside cyroRex.exe: the Tap clock (native, mapped by cyroRex.exe.config) and the updater.
mkdir -p 001_cyroRex/src/bin/Debug/net48
gcc -shared -fPIC -O2 -o 001_cyroRex/src/bin/Debug/net48/libTapClock.so stubs/TapClock/TapClock.c
dotnet build stubs/Updater/Updater.vbproj -nologo -v quiet
if [ "${1:-}" = "test" ]; then
    runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
    # Mono keeps the registry under $HOME/.mono: the tests write theirs in a throw-away home;
    # MONO_IOMAP lets cyroRex's backslash paths work, as when the program runs.
    testhome=$(mktemp -d)
    trap 'rm -rf "$testhome"' EXIT
    HOME="$testhome" MONO_IOMAP=all mono "$runner" tests/bin/Debug/net48/Tests.dll -noshadow
fi
