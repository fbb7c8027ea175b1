#!/bin/sh
# Builds every part and runs all tests under Mono and Xvfb; ends with "N passed, N failed".
cd "$(dirname "$0")"
export MONO_IOMAP=all
runner=$HOME/.nuget/packages/xunit.runner.console/2.9.3/tools/net48
# The program's data (ApplicationData/ResData, settings) go to a fresh folder for this run.
export XDG_CONFIG_HOME="$(mktemp -d)"
tests="001_BackupRestore/tests/BackupRestore.Tests
002_RentaDor/tests/RentaDor.Tests
003_IPSpamChecker/tests/IPSpamChecker.Tests
004_RapidEmailSender/tests/RapidEmailSender.Tests"
for t in $tests; do
  [ -e "$t.csproj" ] || [ -e "$t.vbproj" ] || continue
  dotnet build "$(ls $t.*proj)" -nologo -v q || { echo "0 passed, 1 failed"; exit 1; }
done
sh stubs/dnsbl/start.sh
passed=0; failed=0
for t in $tests; do
  [ -e "$t.csproj" ] || [ -e "$t.vbproj" ] || continue
  bin=$(dirname $t)/bin/Debug
  # The runner goes beside the tests, so that Application.StartupPath is the tests' folder.
  cp -n "$runner"/xunit.console.exe* "$runner"/xunit.runner.*.dll "$bin"/
  asm=$(ls "$bin/$(basename $t).dll" "$bin/$(basename $t).exe" 2>/dev/null | head -1)
  out=$(xvfb-run -a mono "$bin/xunit.console.exe" "$asm" -noappdomain -noshadow -parallel none 2>&1)
  echo "$out"
  line=$(echo "$out" | grep -E "Total: [0-9]+" | tail -1)
  total=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/')
  errs=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+).*/\1/')
  fails=$(echo "$line" | sed -E 's/.*Failed: ([0-9]+).*/\1/')
  if [ -z "$line" ]; then failed=$((failed + 1)); continue; fi
  passed=$((passed + total - fails - errs)); failed=$((failed + fails + errs))
done
echo "$passed passed, $failed failed"
[ "$failed" -eq 0 ]
