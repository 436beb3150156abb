#!/usr/bin/env bash
# Builds every part of the project and runs the tests (the README's one command).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build Jalvelix.slnx -v q -clp:NoSummary -nologo
# the tests open forms (Xvfb) and use the MariaDB of Jalvelix/db (started here when it ships)
if [ -x Jalvelix/db/start-mariadb.sh ]; then Jalvelix/db/start-mariadb.sh; fi
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472)/xunit.console.exe
rc=0
# the program's user settings (Mono keeps them under XDG_DATA_HOME) start afresh for each run
export XDG_DATA_HOME=$(mktemp -d)
# each test class runs in a Mono process of its own: Mono's WinForms does not take windows from one class's
# threads after another's in one process
rm -f tests/bin/results-*.xml
for f in tests/*Tests.vb; do
  cls=Tests.$(basename "$f" .vb)
  xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/bin/Debug/Tests.dll -class "$cls" -xml "tests/bin/results-$cls.xml" -noshadow -parallel none || rc=$?
done
count() { cat tests/bin/results-*.xml | grep -o '<assembly [^>]*' | grep -o " $1=\"[0-9]*\"" | grep -o '[0-9]*' | awk '{s+=$1} END {print s+0}'; }
total=$(count total); failed=$(count failed); skipped=$(count skipped)
echo "Tests: $((total - failed - skipped)) passed, $failed failed, $skipped skipped"
[ "$failed" -eq 0 ] || rc=1
exit $rc
