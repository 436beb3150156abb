#!/usr/bin/env bash
# Builds every part of the project and runs the tests (the README's one command).
set -euo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
dotnet build Jalvelix.slnx -v q -clp:NoSummary -nologo
# the tests open forms (Xvfb) and use the MariaDB of 002_Jalvelix/db (started here when it ships)
if [ -x 002_Jalvelix/db/start-mariadb.sh ]; then 002_Jalvelix/db/start-mariadb.sh; fi
runner=$(ls -d "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net472)/xunit.console.exe
rc=0
xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" tests/bin/Debug/Tests.dll -xml tests/bin/results.xml -noshadow -parallel none || rc=$?
total=$(grep -o '<assembly [^>]*' tests/bin/results.xml | grep -o ' total="[0-9]*"' | grep -o '[0-9]*' || echo 0)
failed=$(grep -o '<assembly [^>]*' tests/bin/results.xml | grep -o ' failed="[0-9]*"' | grep -o '[0-9]*' || echo 0)
echo "Tests: $((total - failed)) passed, $failed failed"
exit $rc
