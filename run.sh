#!/usr/bin/env bash
# Starts the program: makes the .mdb files from data_source/*.sql where they are missing, lays the
# data folder where the program's fixed paths ("C:\Program Files\BMS_1\data_source\...") point, and
# runs it under Mono. BMS_DATA_SOURCE names another data folder than data_source/.
set -e
cd "$(dirname "$0")"
data="$(realpath "${BMS_DATA_SOURCE:-data_source}")"
mkdir -p "$data/simulation"
for sql in data_source/*.sql; do
  mdb="$data/$(basename "${sql%.sql}").mdb"
  [ -f "$mdb" ] || sqlite3 "$mdb" < "$sql"
done
# The saved result that simChart.sql ships has its details in data_source/simulation/.
[ "$data" = "$PWD/data_source" ] || cp -n data_source/simulation/*.txt "$data/simulation/"
exe="$PWD/src/bin/Debug/net48/BMSfin.exe"
[ -f "$exe" ] || dotnet build src
mkdir -p "run/C:/Program Files/BMS_1"
ln -sfn "$data" "run/C:/Program Files/BMS_1/data_source"
cd run
x=()
[ -n "$DISPLAY" ] || x=(xvfb-run -a)
MONO_IOMAP=all exec "${x[@]}" mono "$exe"
