-- simChart.mdb: saved simulation results (one table each, made by 結果の保存); starts empty (VACUUM only makes sqlite3 write the file).
VACUUM;
