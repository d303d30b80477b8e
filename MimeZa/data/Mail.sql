-- Schema of data\Mail.mdb (ocnMail): the postal-code table 郵便番号テーブル. The OleDb stand-in
-- (stubs/OleDb) makes the SQLite file data\Mail.mdb from this script where it is missing.
-- Used through: ocnMail; typed DataSet dsMail. A few real postal codes at the end.
-- Identifiers are double-quoted; the application SQL uses [brackets], which SQLite also accepts.
PRAGMA encoding = 'UTF-8';

CREATE TABLE IF NOT EXISTS "郵便番号テーブル" (
  "郵便番号" NVARCHAR(7) NOT NULL PRIMARY KEY, -- DELETE ... WHERE (郵便番号 = ?) and Rows.Find(zip) need it as key
  "住所" NVARCHAR(40),
  "都道府県" NVARCHAR(255)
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
