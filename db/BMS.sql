-- The program's database (SQLite, the stand-in for its Jet file): sqlite3 BMS.db < db/BMS.sql
-- Every table the program reads or writes, with every column its code names.

CREATE TABLE 企業情報マスタ (
    仕入企業ＧＬＮ TEXT,
    仕入企業事業所名称 TEXT,
    担当者名 TEXT,
    商品カテゴリー TEXT,
    電話番号 TEXT
);
