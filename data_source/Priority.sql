-- Priority.mdb (y_優先): schema of the priority table that oda優先 fills in シミュレーション; empty.
CREATE TABLE 優先順位テーブル (年度 LONG, 順位 LONG, 橋梁コード TEXT, 橋梁名 TEXT, 上下 TEXT, 径間番号 TEXT, 判定値 DOUBLE, 費用 DOUBLE, 補修実施 TEXT);
