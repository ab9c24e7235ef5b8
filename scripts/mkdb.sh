#!/usr/bin/env bash
# Makes the sample databases in DIR fresh: "AccWin 1403.db" (db/schema.sql + db/company.sql + db/sample.sql) and "AccWin 1402.db" (db/sample1402.sql for the last).
set -e
dir=${1:?usage: mkdb.sh DIR}
db=$(cd "$(dirname "$0")/../db" && pwd)
mkdir -p "$dir"
for pair in "AccWin 1403:sample" "AccWin 1402:sample1402"; do
  rm -f "$dir/${pair%%:*}.db"
  cat "$db/schema.sql" "$db/company.sql" "$db/${pair#*:}.sql" | sqlite3 -bail "$dir/${pair%%:*}.db"
done
