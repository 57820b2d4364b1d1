#!/usr/bin/env bash
# Builds every project of the repository; "./build.sh test" then runs all the tests under Mono.
set -euo pipefail
cd "$(dirname "$0")"
# The Tap clock stand-in (native; cyroRex copies it beside cyroRex.exe, whose config maps to it).
mkdir -p stubs/TapClock/bin
gcc -shared -fPIC -O2 -o stubs/TapClock/bin/libTapClock.so stubs/TapClock/TapClock.c
dotnet build TapManager.sln -nologo -v quiet
# The updater stand-in, built beside cyroRex.exe.
dotnet build stubs/Updater/Updater.vbproj -nologo -v quiet
if [ "${1:-}" = "test" ]; then
    runner=$(ls "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe)
    # Mono keeps the registry under $HOME/.mono: the tests write theirs in a throw-away home;
    # MONO_IOMAP lets cyroRex's backslash paths work, as when the program runs.
    testhome=$(mktemp -d)
    trap 'rm -rf "$testhome"' EXIT
    HOME="$testhome" MONO_IOMAP=all mono "$runner" tests/bin/Debug/net48/Tests.dll -noshadow
fi
