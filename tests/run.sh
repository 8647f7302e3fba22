#!/bin/bash
# Builds H0509YS and its tests and runs them under Mono inside xvfb-run (a display of its own,
# whatever DISPLAY says), against a freshly loaded sample database.
set -e
cd "$(dirname "$0")/.."
bash stubs/db/setup.sh
dotnet build tests/H0509YS.Tests.vbproj -c Release -nologo -v q -clp:ErrorsOnly
cd tests/bin/Release/net48
export MONO_IOMAP=all FONTCONFIG_FILE="$PWD/fonts.conf"
run=(xvfb-run -a -s "-screen 0 1280x1024x24" mono xunit.console.exe H0509YS.Tests.dll -noappdomain -parallel none)
set +e
"${run[@]}" | tee /tmp/h0509ys-tests.log
rc=${PIPESTATUS[0]}
set -e
summary=$(grep -o "Total: [0-9]*, Errors: [0-9]*, Failed: [0-9]*" /tmp/h0509ys-tests.log | tail -1)
total=$(echo "$summary" | sed -E 's/Total: ([0-9]+).*/\1/')
failed=$(echo "$summary" | sed -E 's/.*Errors: ([0-9]+), Failed: ([0-9]+)/\1 \2/' | awk '{print $1 + $2}')
echo "$((total - failed)) passed, $failed failed"
[ "$rc" = 0 ] && [ "${total:-0}" -gt 0 ]
