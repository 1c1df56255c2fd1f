-- simulation.mdb: 部材損傷度, filled by シミュレーション (inputテーブル) and not read further; empty.
CREATE TABLE 部材損傷度 (橋梁コード TEXT, 橋梁名称 TEXT, 径間番号 TEXT, 部材番号 TEXT, 部材大区分 TEXT, 部材小区分 TEXT, 損傷度 LONG);
