#!/usr/bin/env bash
# Starts Jalvelix on this machine: the MariaDB with the schema (db/start-mariadb.sh), then Jalvelix.exe
# under Mono, on the display there is or, with none, under Xvfb. The code reads Macedonian dates
# (d.M.yyyy), so Mono runs with the mk-MK culture. Builds the program first when it isn't built.
# No user ships: make one before the first login (the login keypad asks for User_Pass), e.g.
#   mariadb --protocol=tcp -h127.0.0.1 -uappuser -pjalvelix 2019_demo_web -e \
#     "INSERT INTO prg_user (User_Emri, User_Mbiemri, User_Level, User_Pass, User_Edit, User_OE) VALUES ('Ana', 'Proba', 9, '4321', 0, '663000')"
set -euo pipefail
cd "$(dirname "$0")"
export LANG=mk_MK.UTF-8
[ -f src/bin/Debug/Jalvelix.exe ] || dotnet build src/Jalvelix.vbproj -v q -clp:NoSummary -nologo
db/start-mariadb.sh
cd src/bin/Debug
if [ -n "${DISPLAY:-}" ]; then exec mono Jalvelix.exe "$@"; fi
exec xvfb-run -a -s "-screen 0 1280x1024x24" mono Jalvelix.exe "$@"
