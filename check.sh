#!/usr/bin/env bash
# Builds every project of All.slnx, then runs every test assembly with xunit's console runner under
# Mono and Xvfb. Ends with one line "N passed, N failed"; exits non-zero when anything failed.
set -u
cd "$(dirname "$0")"
dotnet build All.slnx -nologo -v q || exit 1
gcc -shared -fPIC -o stubs/relay/ptyioctl.so stubs/relay/ptyioctl.c -ldl || exit 1
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
runner="$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
# The tests write the registry: Mono keeps it under the home folder, so give them one of their own.
home=$(mktemp -d)
passed=0; failed=0
for dll in PQDifTool/tests/bin/Debug/net48/PQDifTool.Tests.dll AlvaRex/tests/bin/Debug/net48/AlvaRex.Tests.dll; do
  out=$(HOME="$home" LD_PRELOAD="$PWD/stubs/relay/ptyioctl.so" MONO_IOMAP=all timeout 1200 xvfb-run -a mono "$runner" "$dll" -noshadow 2>&1)
  echo "$out"
  summary=$(echo "$out" | grep -oE 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+, Skipped: [0-9]+' | tail -1)
  if [ -z "$summary" ]; then failed=$((failed + 1)); continue; fi
  read -r total errors fails skipped <<< "$(echo "$summary" | grep -oE '[0-9]+' | tr '\n' ' ')"
  passed=$((passed + total - errors - fails - skipped)); failed=$((failed + errors + fails))
done
rm -rf "$home"
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
