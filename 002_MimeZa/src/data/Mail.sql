-- Schema of data\Mail.mdb (ocnMail): the postal-code table 郵便番号テーブル. The OleDb stand-in
-- (stubs/OleDb) makes the SQLite file data\Mail.mdb from this script where it is missing.
-- Used through: ocnMail; typed DataSet dsMail. A few real postal codes at the end.
-- Derived from the VB sources (CommandText SELECT/INSERT/UPDATE/DELETE, OleDbParameter types/sizes,
-- TableMappings, dsShinseikun fragments, DataBindings/DataView column references). 1 tables, 3 columns.
-- Type mapping (checked with Mono.Data.Sqlite 4.0 on Mono 6.8: declared type -> DataColumn type after Fill):
--   OleDbType.Integer -> INT (Int32)      OleDbType.SmallInt -> SMALLINT (Int16)
--   OleDbType.Double/Single/Decimal -> DOUBLE (Double; never REAL, which Mono.Data.Sqlite reads as Single)
--   OleDbType.VarWChar/WChar(n) -> NVARCHAR(n) (String; length not enforced)   LongVarWChar -> NTEXT (String)
--   AutoNumber ID -> INTEGER PRIMARY KEY AUTOINCREMENT (Int64 in an untyped Fill; the typed DataSets use Int32)
-- Identifiers are double-quoted; the application SQL uses [brackets], which SQLite also accepts.
PRAGMA encoding = 'UTF-8';

-- 郵便番号テーブル: 3 columns; sources: CODE-REFSx1, DELETE-WHEREx1, MAPx1
--   filled by: 001/AppliForm01, 001/AppliForm02, 001/AppliForm03, 001/AppliForm04, 001/AppliForm05, 001/AppliForm07, 001/AppliForm08, 002/AppliForm14, 002/AppliForm15, 002/AppliForm16, 002/AppliForm17, 002/AppliForm18, 002/AppliForm19, 002/AppliForm22, 002/AppliForm23
--   WARNING: no SELECT text anywhere in the sources; columns from CODE-REFS, DELETE-WHERE, MAP
CREATE TABLE IF NOT EXISTS "郵便番号テーブル" (
  "郵便番号" NVARCHAR(7) NOT NULL PRIMARY KEY,                   -- DELETE ... WHERE (郵便番号 = ?) and Rows.Find(zip) need it as key
  "住所" NVARCHAR(40),                                         -- VarWChar(40)
  "都道府県" NVARCHAR(255)                                       -- TYPE UNKNOWN: no parameter or typed-DS column gives it (text assumed)
);


-- Real postal codes: 郵便番号 as the Mask's Value gives it (7 digits), 都道府県 for the prefecture
-- box, 住所 for the rest of the address.
INSERT INTO "郵便番号テーブル" ("郵便番号", "都道府県", "住所") VALUES
  ('0600001', '北海道', '札幌市中央区北一条西'),
  ('1000001', '東京都', '千代田区千代田'),
  ('1000005', '東京都', '千代田区丸の内'),
  ('1600023', '東京都', '新宿区西新宿'),
  ('2310023', '神奈川県', '横浜市中区山下町'),
  ('4600001', '愛知県', '名古屋市中区三の丸'),
  ('5300001', '大阪府', '大阪市北区梅田'),
  ('8100001', '福岡県', '福岡市中央区天神');
