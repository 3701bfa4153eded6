#!/usr/bin/env bash
# Builds the program, the stubs and the tests, then runs the tests under Xvfb with HOME in a new
# temporary folder (Mono's registry and settings, the notes folder) and a recording xdg-open.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build eToDoNotes.slnx -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
home=$(mktemp -d)
trap 'rm -rf "$home"' EXIT
# Windows always has the Run key that the program writes; Mono's registry starts empty.
mkdir -p "$home/bin" "$home/.mono/registry/CurrentUser/software/microsoft/windows/currentversion/run"
cp tests/xdg-open "$home/bin/"
HOME="$home" PATH="$home/bin:$PATH" MONO_IOMAP=all \
  xvfb-run -a -s "-screen 0 1280x800x24" \
  mono --debug "$runner" tests/eToDoNotes.Tests/bin/Debug/net48/eToDoNotes.Tests.dll -noshadow -noappdomain "$@"
