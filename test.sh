#!/usr/bin/env bash
# Builds every program (*/src) and every test project (*/tests), then runs each test assembly
# with the xunit console runner under Mono and Xvfb. Exits non-zero when anything fails.
set -uo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
status=0 passed=0 failed=0
for p in */src/*.csproj */src/*.vbproj */tests/*.csproj */tests/*.vbproj; do
  [ -e "$p" ] || continue
  echo "== build $p"
  dotnet build "$p" -nologo -v q -clp:ErrorsOnly || { status=1; continue; }
done
[ $status -eq 0 ] || { echo "0 passed, 1 failed"; exit 1; }
runner=$(ls ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe)
for t in */tests/*.csproj */tests/*.vbproj; do
  [ -e "$t" ] || continue
  name=$(basename "${t%.*}")
  echo "== test $name"
  out=$(timeout 1200 xvfb-run -a mono "$runner" "$(dirname "$t")/bin/Debug/net48/$name.dll" -parallel none -noshadow 2>&1)
  code=$?
  echo "$out"
  summary=$(echo "$out" | grep -Eo 'Total: [0-9]+, Errors: [0-9]+, Failed: [0-9]+' | tail -1)
  if [ $code -ne 0 ] || [ -z "$summary" ]; then status=1; fi
  read -r total errors fail <<<"$(echo "$summary" | grep -Eo '[0-9]+' | tr '\n' ' ')"
  passed=$((passed + ${total:-0} - ${errors:-0} - ${fail:-0}))
  failed=$((failed + ${errors:-0} + ${fail:-0}))
done
[ $status -eq 0 ] || [ $failed -gt 0 ] || failed=1
echo "$passed passed, $failed failed"
exit $status
