-- hazardsample.mdb: 点検履歴ペア creates its table 仮点検履歴 here; starts empty (VACUUM only makes sqlite3 write the file).
VACUUM;
