-- Schema of data\ShinSei.mdb (ocnShinsei): the pick lists ShareTBL1-12. The OleDb stand-in
-- (stubs/OleDb) makes the SQLite file data\ShinSei.mdb from this script where it is missing.
-- Used through: ocnShinsei; typed DataSet dsShinsei. A few entries per list at the end.
-- Identifiers are double-quoted; the application SQL uses [brackets], which SQLite also accepts.
PRAGMA encoding = 'UTF-8';

CREATE TABLE IF NOT EXISTS "ShareTBL1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Kana" NVARCHAR(64),
  "Name" NVARCHAR(64),
  "Mail" NVARCHAR(8),
  "Address1" NVARCHAR(8),
  "Address2" NVARCHAR(50),
  "Tel" NVARCHAR(15)
);

CREATE TABLE IF NOT EXISTS "ShareTBL2" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Qualification" NVARCHAR(4),
  "RegistClass1" NVARCHAR(12),
  "RegistNum1" NVARCHAR(10),
  "Name" NVARCHAR(20),
  "Office" NVARCHAR(4),
  "RegistClass2" NVARCHAR(8),
  "RegistNum2" NVARCHAR(10),
  "OfficeName" NVARCHAR(30),
  "Mail" NVARCHAR(8),
  "Address1" NVARCHAR(8),
  "Address2" NVARCHAR(50),
  "Tel" NVARCHAR(15),
  "Books" NVARCHAR(40)
);

CREATE TABLE IF NOT EXISTS "ShareTBL3" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Name" NVARCHAR(20),
  "OfficeName" NVARCHAR(30),
  "Mail" NVARCHAR(8),
  "Address1" NVARCHAR(8),
  "Address2" NVARCHAR(50),
  "Tel" NVARCHAR(15),
  "Num" NVARCHAR(20),
  "Books" NVARCHAR(40)
);

CREATE TABLE IF NOT EXISTS "ShareTBL4" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Name" NVARCHAR(20),
  "PermissionClass" NVARCHAR(12),
  "RegistNum" NVARCHAR(10),
  "OfficeName" NVARCHAR(30),
  "Mail" NVARCHAR(8),
  "Address1" NVARCHAR(8),
  "Address2" NVARCHAR(50),
  "Tel" NVARCHAR(15)
);

CREATE TABLE IF NOT EXISTS "ShareTBL5" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Name" NVARCHAR(64),
  "Name2" NVARCHAR(64)
);

CREATE TABLE IF NOT EXISTS "ShareTBL6" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Permission" NVARCHAR(80),
  "Permission2" NVARCHAR(80)
);

CREATE TABLE IF NOT EXISTS "ShareTBL7" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Roof" NVARCHAR(40)
);

CREATE TABLE IF NOT EXISTS "ShareTBL8" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Wall" NVARCHAR(40)
);

CREATE TABLE IF NOT EXISTS "ShareTBL9" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Process" NVARCHAR(40)
);

CREATE TABLE IF NOT EXISTS "ShareTBL10" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Structure" NVARCHAR(26)
);

CREATE TABLE IF NOT EXISTS "ShareTBL11" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Mail" NVARCHAR(8),
  "Address1" NVARCHAR(8),
  "Address2" NVARCHAR(50)
);

CREATE TABLE IF NOT EXISTS "ShareTBL12" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "EquipmentKind1" NVARCHAR(40)
);


-- Pick-list entries. Mail is the postal code as the Mask's Text shows it (with the hyphen),
-- Address1 the prefecture (as in the prefecture boxes), Address2 the rest of the address.

-- ShareTBL1: building owners (建築主).
INSERT INTO "ShareTBL1" ("Kana", "Name", "Mail", "Address1", "Address2", "Tel") VALUES
  ('ヤマダ　タロウ', '山田　太郎', '160-0023', '東京都', '新宿区西新宿二丁目3番1号', '03-3344-0001'),
  ('スズキ　ハナコ', '鈴木　花子', '231-0023', '神奈川県', '横浜市中区山下町10番地', '045-641-0002'),
  ('カブシキガイシャ　サクラフドウサン', '株式会社さくら不動産', '530-0001', '大阪府', '大阪市北区梅田一丁目1番3号', '06-6345-0003');

-- ShareTBL2: architects (設計者, 代理者, 工事監理者): qualification, registration, office.
INSERT INTO "ShareTBL2" ("Qualification", "RegistClass1", "RegistNum1", "Name", "Office", "RegistClass2", "RegistNum2", "OfficeName", "Mail", "Address1", "Address2", "Tel", "Books") VALUES
  ('一級', '大臣', '123456', '佐藤　一郎', '一級', '東京都', '12345', '佐藤建築設計事務所', '100-0005', '東京都', '千代田区丸の内一丁目2番3号', '03-3211-0101', '意匠図、構造図、設備図'),
  ('二級', '神奈川県知事', '23456', '田中　次郎', '二級', '神奈川県', '6789', '田中建築設計室', '231-0023', '神奈川県', '横浜市中区山下町25番地', '045-662-0202', '意匠図'),
  ('木造', '愛知県知事', '3456', '中村　三郎', '木造', '愛知県', '4321', '中村木造建築設計', '460-0001', '愛知県', '名古屋市中区三の丸三丁目1番2号', '052-961-0303', '意匠図、構造図');

-- ShareTBL3: those whose opinion was heard on the building services (建築設備士).
INSERT INTO "ShareTBL3" ("Name", "OfficeName", "Mail", "Address1", "Address2", "Tel", "Num", "Books") VALUES
  ('高橋　四郎', '高橋設備設計事務所', '100-0001', '東京都', '千代田区千代田1番1号', '03-3213-0404', '1234', '設備図'),
  ('小林　五郎', '小林設備研究所', '810-0001', '福岡県', '福岡市中央区天神一丁目8番1号', '092-711-0505', '5678', '設備図、配置図');

-- ShareTBL4: contractors (工事施工者): construction licence and office.
INSERT INTO "ShareTBL4" ("Name", "PermissionClass", "RegistNum", "OfficeName", "Mail", "Address1", "Address2", "Tel") VALUES
  ('伊藤　六郎', '東京都知事', '123456', '伊藤工務店', '160-0023', '東京都', '新宿区西新宿一丁目5番1号', '03-3342-0606'),
  ('渡辺　七郎', '大臣', '9876', '渡辺建設株式会社', '060-0001', '北海道', '札幌市中央区北一条西二丁目1番地', '011-231-0707');

-- ShareTBL5: applicant and designer names on the first page, two lines each.
INSERT INTO "ShareTBL5" ("Name", "Name2") VALUES
  ('山田　太郎', NULL),
  ('株式会社さくら不動産', '代表取締役　桜井　誠'),
  ('佐藤建築設計事務所', '一級建築士　佐藤　一郎');

-- ShareTBL6: permits and approvals (許可・認定等).
INSERT INTO "ShareTBL6" ("Permission", "Permission2") VALUES
  ('建築基準法第43条第2項第2号の規定による許可', NULL),
  ('建築基準法第86条第1項の規定による認定', NULL),
  ('都市計画法第29条第1項の規定による開発許可', NULL);

-- ShareTBL7: roofs.
INSERT INTO "ShareTBL7" ("Roof") VALUES ('瓦葺'), ('化粧スレート葺'), ('金属板葺'), ('アスファルト防水');

-- ShareTBL8: outer walls and eaves.
INSERT INTO "ShareTBL8" ("Wall") VALUES ('窯業系サイディング張'), ('金属サイディング張'), ('モルタル塗'), ('ＡＬＣ板張');

-- ShareTBL9: specified construction stages (特定工程).
INSERT INTO "ShareTBL9" ("Process") VALUES ('基礎の配筋工事'), ('屋根の小屋組工事'), ('２階の床及びはりの配筋工事');

-- ShareTBL10: structures.
INSERT INTO "ShareTBL10" ("Structure") VALUES ('木造'), ('鉄骨造'), ('鉄筋コンクリート造'), ('鉄骨鉄筋コンクリート造');

-- ShareTBL11: registered addresses (the address list of the site page).
INSERT INTO "ShareTBL11" ("Mail", "Address1", "Address2") VALUES
  ('160-0023', '東京都', '新宿区西新宿二丁目3番1号'),
  ('231-0023', '神奈川県', '横浜市中区山下町10番地'),
  ('530-0001', '大阪府', '大阪市北区梅田一丁目1番3号');

-- ShareTBL12: kinds of building services.
INSERT INTO "ShareTBL12" ("EquipmentKind1") VALUES ('昇降機'), ('給水設備'), ('排水設備'), ('換気設備');
