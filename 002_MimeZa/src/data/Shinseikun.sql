-- Schema of data\Shinseikun.mdb (ocnShinseikun): the application tables Table*. The OleDb stand-in
-- (stubs/OleDb) makes the SQLite file data\Shinseikun.mdb from this script where it is missing.
-- Used through: ocnShinseikun (and ocnShinseikun1 in PrintForm07/08/17); typed DataSet dsShinseikun.
-- Every table starts empty.
-- Derived from the VB sources (CommandText SELECT/INSERT/UPDATE/DELETE, OleDbParameter types/sizes,
-- TableMappings, dsShinseikun fragments, DataBindings/DataView column references). 71 tables, 2650 columns.
-- Type mapping (checked with Mono.Data.Sqlite 4.0 on Mono 6.8: declared type -> DataColumn type after Fill):
--   OleDbType.Integer -> INT (Int32)      OleDbType.SmallInt -> SMALLINT (Int16)
--   OleDbType.Double/Single/Decimal -> DOUBLE (Double; never REAL, which Mono.Data.Sqlite reads as Single)
--   OleDbType.VarWChar/WChar(n) -> NVARCHAR(n) (String; length not enforced)   LongVarWChar -> NTEXT (String)
--   AutoNumber ID -> INTEGER PRIMARY KEY AUTOINCREMENT (Int64 in an untyped Fill; the typed DataSets use Int32)
-- Identifiers are double-quoted; the application SQL uses [brackets], which SQLite also accepts.
PRAGMA encoding = 'UTF-8';

-- Table0: 23 columns; sources: TYPED-DSx1
--   WARNING: no SELECT text anywhere in the sources; columns from TYPED-DS
CREATE TABLE IF NOT EXISTS "Table0" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber assumed; typed DS Integer only (no SQL parameter)
  "HousingName" NVARCHAR(255),                               -- typed DS String only (no SQL parameter); length unknown
  "MaxRidgeNum" SMALLINT,                                    -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0101" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0102" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0201" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0202" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0301" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0302" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0401" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0402" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0501" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0502" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0601" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0602" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0701" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0702" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0801" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0802" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0901" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum0902" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum1001" SMALLINT,                                -- typed DS Short only (no SQL parameter)
  "MaxFloorNum1002" SMALLINT                                 -- typed DS Short only (no SQL parameter)
);

-- Table1: 10 columns; sources: CODE-REFSx1, DELETE-WHEREx7, INSERTx7, MAPx7, SELECTx7, UPDATEx7, UPDATE-WHEREx7
--   filled by: 001/AppliForm01, 001/AppliForm02, 001/AppliForm03, 001/AppliForm04, 001/AppliForm05, 001/AppliForm07, 001/AppliForm08, 001/DeleteDB, 002/AppliForm09, 002/AppliForm10, 002/AppliForm11, 002/AppliForm12, 002/AppliForm13, 002/AppliForm18
CREATE TABLE IF NOT EXISTS "Table1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "Designer" NVARCHAR(64),                                   -- VarWChar(64)
  "Designer2" NVARCHAR(64)                                   -- VarWChar(64)
);
CREATE INDEX IF NOT EXISTS "IX_Table1_HousingID" ON "Table1" ("HousingID");

-- Table2: 92 columns; sources: CODE-REFSx1, DELETE-WHEREx15, INSERTx18, MAPx15, SELECTx18, TYPED-DSx1, UPDATEx18, UPDATE-WHEREx18
--   filled by: 001/AppliForm01, 001/AppliForm02, 001/AppliForm03, 001/AppliForm04, 001/AppliForm05, 001/AppliForm07, 001/AppliForm08, 001/DeleteDB, 002/AppliForm14, 002/AppliForm15, 002/AppliForm16, 002/AppliForm17, 002/AppliForm18, 002/AppliForm22, 002/PrintForm09
CREATE TABLE IF NOT EXISTS "Table2" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "OwnerKana" NVARCHAR(64),                                  -- VarWChar(64)
  "OwnerName" NVARCHAR(64),                                  -- VarWChar(64)
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Designer1Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer1Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer1Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer1Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer1Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer1Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer1Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer1Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer1Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer1Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer1Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer2Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer2Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer2Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer2Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer2Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer2Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer2Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer2Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer2Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer2Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer2Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer3Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer3Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer3Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer3Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer3Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer3Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer3Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer3Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer3Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer3Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer3Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer4Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer4Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer4Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer4Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer4Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer4Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer4Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer4Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer4Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer4Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer4Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer5sw" SMALLINT,                                    -- SmallInt (Int16)
  "Designer5Name" NVARCHAR(64),                              -- VarWChar(64)
  "Designer5Quolification" NVARCHAR(10),                     -- VarWChar(10)
  "Designer6sw" SMALLINT,                                    -- SmallInt (Int16)
  "Designer6Name" NVARCHAR(64),                              -- VarWChar(64)
  "Designer6Quolification" NVARCHAR(10),                     -- VarWChar(10)
  "Designer7sw" SMALLINT,                                    -- SmallInt (Int16)
  "Designer7Name1" NVARCHAR(64),                             -- VarWChar(64)
  "Designer7Quolification1" NVARCHAR(10),                    -- VarWChar(10)
  "Designer7Name2" NVARCHAR(64),                             -- VarWChar(64)
  "Designer7Quolification2" NVARCHAR(10),                    -- VarWChar(10)
  "Designer7Name3" NVARCHAR(64),                             -- VarWChar(64)
  "Designer7Quolification3" NVARCHAR(10),                    -- VarWChar(10)
  "Designer8sw" SMALLINT,                                    -- SmallInt (Int16)
  "Designer8Name1" NVARCHAR(64),                             -- VarWChar(64)
  "Designer8Quolification1" NVARCHAR(10),                    -- VarWChar(10)
  "Designer8Name2" NVARCHAR(64),                             -- VarWChar(64)
  "Designer8Quolification2" NVARCHAR(10),                    -- VarWChar(10)
  "Designer8Name3" NVARCHAR(64),                             -- VarWChar(64)
  "Designer8Quolification3" NVARCHAR(10)                     -- VarWChar(10)
);
CREATE INDEX IF NOT EXISTS "IX_Table2_HousingID" ON "Table2" ("HousingID");

-- Table2-1: 60 columns; sources: CODE-REFSx1, DELETE-WHEREx7, INSERTx8, MAPx7, SELECTx8, TYPED-DSx1, UPDATEx8, UPDATE-WHEREx8
--   filled by: 001/AppliForm01, 001/AppliForm07, 001/AppliForm08, 001/DeleteDB, 002/AppliForm17, 002/AppliForm18, 002/PrintForm09
CREATE TABLE IF NOT EXISTS "Table2-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Equip1Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip1OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip1Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip1Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip1Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip1Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip1Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip1Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip2Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip2OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip2Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip2Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip2Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip2Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip2Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip2Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip3Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip3OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip3Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip3Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip3Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip3Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip3Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip3Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip4Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip4OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip4Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip4Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip4Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip4Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip4Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip4Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super1Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super1Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super1Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super1Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super1Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super1Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super1Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super1Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super1Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super1Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super1Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super2Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super2Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super2Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super2Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super2Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super2Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super2Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super2Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super2Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super2Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super2Books" NVARCHAR(80)                                 -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table2-1_HousingID" ON "Table2-1" ("HousingID");

-- Table2-2: 37 columns; sources: CODE-REFSx1, DELETE-WHEREx12, INSERTx12, MAPx12, SELECTx12, TYPED-DSx1, UPDATEx12, UPDATE-WHEREx12
--   filled by: 001/AppliForm01, 001/AppliForm02, 001/AppliForm03, 001/AppliForm04, 001/AppliForm05, 001/AppliForm07, 001/AppliForm08, 001/DeleteDB, 002/AppliForm17, 002/AppliForm18, 002/PrintForm09
CREATE TABLE IF NOT EXISTS "Table2-2" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Super3Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super3Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super3Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super3Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super3Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super3Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super3Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super3Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super3Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super3Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super3Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super4Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super4Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super4Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super4Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super4Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super4Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super4Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super4Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super4Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super4Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super4Books" NVARCHAR(80),                                -- VarWChar(80)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstRegist" NVARCHAR(12),                                -- VarWChar(12)
  "ConstNum" NVARCHAR(10),                                   -- VarWChar(10)
  "ConstOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table2-2_HousingID" ON "Table2-2" ("HousingID");

-- Table3: 88 columns; sources: CODE-REFSx1, DELETE-WHEREx15, INSERTx16, MAPx15, SELECTx16, TYPED-DSx1, UPDATEx16, UPDATE-WHEREx16
--   filled by: 001/AppliForm01, 001/AppliForm02, 001/AppliForm03, 001/AppliForm04, 001/AppliForm05, 001/AppliForm07, 001/AppliForm08, 001/DeleteDB, 002/AppliForm14, 002/AppliForm15, 002/AppliForm16, 002/AppliForm17, 002/AppliForm18, 002/AppliForm22, 002/PrintForm09
CREATE TABLE IF NOT EXISTS "Table3" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "CityPlan" SMALLINT,                                       -- SmallInt (Int16)
  "Fire" SMALLINT,                                           -- SmallInt (Int16)
  "OtherAddress" NVARCHAR(40),                               -- VarWChar(40)
  "LoadWidth" DOUBLE,                                        -- param types disagree: Doublex71, Singlex23
  "LoadLength" DOUBLE,                                       -- param types disagree: Doublex71, Singlex23
  "SiteArea0101" DOUBLE,                                     -- param types disagree: Doublex73, Singlex21
  "SiteArea0102" DOUBLE,                                     -- param types disagree: Doublex73, Singlex21
  "SiteArea0103" DOUBLE,                                     -- param types disagree: Doublex73, Singlex21
  "SiteArea0104" DOUBLE,                                     -- param types disagree: Doublex73, Singlex21
  "SiteArea0201" DOUBLE,                                     -- param types disagree: Doublex73, Singlex21
  "SiteArea0202" DOUBLE,                                     -- param types disagree: Doublex73, Singlex21
  "SiteArea0203" DOUBLE,                                     -- param types disagree: Doublex73, Singlex21
  "SiteArea0204" DOUBLE,                                     -- param types disagree: Doublex73, Singlex21
  "SiteAreaUse01" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaUse02" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaUse03" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaUse04" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaCapacity1" DOUBLE,                                -- param types disagree: Doublex72, Singlex20
  "SiteAreaCapacity2" DOUBLE,                                -- param types disagree: Doublex73, Singlex19
  "SiteAreaCapacity3" DOUBLE,                                -- param types disagree: Doublex74, Singlex18
  "SiteAreaCapacity4" DOUBLE,                                -- param types disagree: Doublex74, Singlex18
  "SiteAreaRatio1" DOUBLE,                                   -- param types disagree: Doublex74, Singlex18
  "SiteAreaRatio2" DOUBLE,                                   -- param types disagree: Doublex72, Singlex20
  "SiteAreaRatio3" DOUBLE,                                   -- param types disagree: Doublex72, Singlex20
  "SiteAreaRatio4" DOUBLE,                                   -- param types disagree: Doublex72, Singlex20
  "SiteAreaCapacity" DOUBLE,                                 -- param types disagree: Doublex73, Singlex20
  "SiteAreaRatio" DOUBLE,                                    -- param types disagree: Doublex74, Singlex18
  "SiteAreaNote" NVARCHAR(80),                               -- VarWChar(80)
  "MainUseClass" NVARCHAR(10),                               -- VarWChar(10)
  "MainUseName" NVARCHAR(38),                                -- VarWChar(38)
  "ConstClass" SMALLINT,                                     -- SmallInt (Int16)
  "ConstAreaArea1" DOUBLE,                                   -- param types disagree: Doublex72, Singlex22
  "ConstAreaArea2" DOUBLE,                                   -- param types disagree: Doublex72, Singlex22
  "TotalAreaAll1" DOUBLE,                                    -- param types disagree: Doublex70, Singlex22
  "TotalAreaAll2" DOUBLE,                                    -- param types disagree: Doublex70, Singlex22
  "TotalAreaUnder1" DOUBLE,                                  -- param types disagree: Doublex66, Singlex24, Decimalx2
  "TotalAreaUnder2" DOUBLE,                                  -- param types disagree: Doublex66, Singlex24, Decimalx2
  "TotalAreaCommon1" DOUBLE,                                 -- param types disagree: Doublex66, Singlex24, Decimalx2
  "TotalAreaCommon2" DOUBLE,                                 -- param types disagree: Doublex66, Singlex24, Decimalx2
  "TotalAreaGarage1" DOUBLE,                                 -- param types disagree: Doublex66, Singlex24, Decimalx2
  "TotalAreaGarage2" DOUBLE,                                 -- param types disagree: Doublex66, Singlex24, Decimalx2
  "TotalAreaResidence1" DOUBLE,                              -- param types disagree: Doublex66, Singlex24, Decimalx2
  "TotalAreaResidence2" DOUBLE,                              -- param types disagree: Doublex66, Singlex24, Decimalx2
  "BuildingNumb" SMALLINT,                                   -- SmallInt (Int16)
  "BuildingOther" SMALLINT,                                  -- SmallInt (Int16)
  "BuildingHeight1" DOUBLE,                                  -- param types disagree: Doublex70, Singlex24
  "BuildingHeight2" DOUBLE,                                  -- param types disagree: Doublex70, Singlex24
  "BuildingLayer0101" SMALLINT,                              -- SmallInt (Int16)
  "BuildingLayer0102" SMALLINT,                              -- SmallInt (Int16)
  "BuildingLayer0201" SMALLINT,                              -- SmallInt (Int16)
  "BuildingLayer0202" SMALLINT,                              -- SmallInt (Int16)
  "BuildingStructure1" NVARCHAR(26),                         -- VarWChar(26)
  "BuildingStructure2" NVARCHAR(26),                         -- VarWChar(26)
  "SpecialCase" SMALLINT,                                    -- SmallInt (Int16)
  "SpecialCaseClass" SMALLINT,                               -- SmallInt (Int16)
  "Permission" NVARCHAR(80),                                 -- VarWChar(80)
  "Permission2" NVARCHAR(80),                                -- VarWChar(80)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate01Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Name" NVARCHAR(40),                             -- VarWChar(40)
  "SpecDate02Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate02Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate02Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Name" NVARCHAR(40),                             -- VarWChar(40)
  "SpecDate03Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate03Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate03Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate03Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate03Name" NVARCHAR(40),                             -- VarWChar(40)
  "Other" NVARCHAR(80),                                      -- VarWChar(80)
  "Note" NVARCHAR(80),                                       -- VarWChar(80)
  "Fire4" SMALLINT,                                          -- SmallInt (Int16)
  "Fire4Name" NVARCHAR(12)                                   -- VarWChar(12)
);
CREATE INDEX IF NOT EXISTS "IX_Table3_HousingID" ON "Table3" ("HousingID");

-- Table4: 66 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx4, TYPED-DSx1, UPDATEx4, UPDATE-WHEREx4
--   filled by: 001/AppliForm01, 001/DeleteDB, 002/AppliForm14, 002/PrintForm09
CREATE TABLE IF NOT EXISTS "Table4" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Number" SMALLINT,                                         -- SmallInt (Int16)
  "UseClass1" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName1" NVARCHAR(38),                                   -- VarWChar(38)
  "UseClass2" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName2" NVARCHAR(38),                                   -- VarWChar(38)
  "UseClass3" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName3" NVARCHAR(38),                                   -- VarWChar(38)
  "UseClass4" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName4" NVARCHAR(38),                                   -- VarWChar(38)
  "UseClass5" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName5" NVARCHAR(38),                                   -- VarWChar(38)
  "ConstClass" SMALLINT,                                     -- SmallInt (Int16)
  "Structure1" NVARCHAR(26),                                 -- VarWChar(26)
  "Structure2" NVARCHAR(26),                                 -- VarWChar(26)
  "FireResist" NVARCHAR(22),                                 -- VarWChar(22)
  "LayerNumb1" SMALLINT,                                     -- SmallInt (Int16)
  "LayerNumb2" SMALLINT,                                     -- SmallInt (Int16)
  "LayerNumb3" SMALLINT,                                     -- SmallInt (Int16)
  "LayerNumb4" SMALLINT,                                     -- SmallInt (Int16)
  "HeightMax" DOUBLE,                                        -- Double
  "HeightEavesMax" DOUBLE,                                   -- Double
  "EquipmentKind1" NVARCHAR(40),                             -- VarWChar(40)
  "EquipmentKind2" NVARCHAR(60),                             -- VarWChar(60)
  "CheckExistence" SMALLINT,                                 -- SmallInt (Int16)
  "CheckExistenceClass" NVARCHAR(2),                         -- VarWChar(2)
  "CheckExistenceNum1" NVARCHAR(10),                         -- VarWChar(10)
  "CheckExistenceNum2" NVARCHAR(10),                         -- VarWChar(10)
  "FloorArea0101" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea0102" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0103" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0201" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea0202" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0203" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0301" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea0302" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0303" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0401" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea0402" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0403" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0501" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea0502" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0503" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0601" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea0602" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0603" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0701" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea0702" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0703" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0801" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea0802" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0803" DOUBLE,                                    -- param types disagree: Doublex19, Singlex2
  "FloorArea0901" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea0902" DOUBLE,                                    -- Double
  "FloorArea0903" DOUBLE,                                    -- Double
  "FloorArea1001" SMALLINT,                                  -- SmallInt (Int16)
  "FloorArea1002" DOUBLE,                                    -- Double
  "FloorArea1003" DOUBLE,                                    -- Double
  "Roof" NVARCHAR(40),                                       -- VarWChar(40)
  "Wall" NVARCHAR(40),                                       -- VarWChar(40)
  "Eaves" NVARCHAR(40),                                      -- VarWChar(40)
  "FloorHeight" DOUBLE,                                      -- Double
  "RestRoom" NVARCHAR(16),                                   -- VarWChar(16)
  "Other" NVARCHAR(80),                                      -- VarWChar(80)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table4_HousingID" ON "Table4" ("HousingID");

-- Table5: 28 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/AppliForm01, 001/DeleteDB, 002/PrintForm09
CREATE TABLE IF NOT EXISTS "Table5" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Numb" SMALLINT,                                           -- SmallInt (Int16)
  "Floor" SMALLINT,                                          -- SmallInt (Int16)
  "Diameter" DOUBLE,                                         -- param types disagree: Doublex9, Singlex6
  "Vdistance" DOUBLE,                                        -- param types disagree: Doublex9, Singlex6
  "FloorHeight" DOUBLE,                                      -- param types disagree: Doublex9, Singlex6
  "CeilingHeight" DOUBLE,                                    -- param types disagree: Doublex9, Singlex6
  "UseClass1" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName1" NVARCHAR(38),                                   -- VarWChar(38)
  "UseArea1" DOUBLE,                                         -- param types disagree: Doublex9, Singlex6
  "UseClass2" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName2" NVARCHAR(38),                                   -- VarWChar(38)
  "UseArea2" DOUBLE,                                         -- param types disagree: Doublex9, Singlex6
  "UseClass3" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName3" NVARCHAR(38),                                   -- VarWChar(38)
  "UseArea3" DOUBLE,                                         -- param types disagree: Doublex9, Singlex6
  "UseClass4" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName4" NVARCHAR(38),                                   -- VarWChar(38)
  "UseArea4" DOUBLE,                                         -- param types disagree: Doublex9, Singlex6
  "UseClass5" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName5" NVARCHAR(38),                                   -- VarWChar(38)
  "UseArea5" DOUBLE,                                         -- param types disagree: Doublex9, Singlex6
  "UseClass6" NVARCHAR(10),                                  -- VarWChar(10)
  "UseName6" NVARCHAR(38),                                   -- VarWChar(38)
  "UseArea6" DOUBLE,                                         -- param types disagree: Doublex9, Singlex6
  "Other" NVARCHAR(80),                                      -- VarWChar(80)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table5_HousingID" ON "Table5" ("HousingID");

-- Table11: 8 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/AppliForm04, 001/DeleteDB, 001/PrintForm04
CREATE TABLE IF NOT EXISTS "Table11" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64)                                  -- VarWChar(64)
);
CREATE INDEX IF NOT EXISTS "IX_Table11_HousingID" ON "Table11" ("HousingID");

-- Table12: 72 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx2, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm04, 001/DeleteDB, 001/PrintForm04, 002/PrintForm12
CREATE TABLE IF NOT EXISTS "Table12" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "OwnerKana" NVARCHAR(100),                                 -- sizes disagree: 64,100
  "OwnerName" NVARCHAR(64),                                  -- sizes disagree: 20,64
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Designer1Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer1Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer1Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer1Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer1Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer1Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer1Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer1Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer1Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer1Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer1Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer2Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer2Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer2Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer2Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer2Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer2Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer2Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer2Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer2Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer2Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer2Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer3Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer3Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer3Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer3Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer3Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer3Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer3Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer3Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer3Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer3Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer3Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer4Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer4Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer4Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer4Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer4Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer4Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer4Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer4Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer4Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer4Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer4Books" NVARCHAR(80)                              -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table12_HousingID" ON "Table12" ("HousingID");

-- Table12-1: 39 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx3, MAPx2, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm04, 001/DeleteDB, 001/PrintForm04, 002/PrintForm12
CREATE TABLE IF NOT EXISTS "Table12-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstRegist" NVARCHAR(12),                                -- VarWChar(12)
  "ConstNum" NVARCHAR(10),                                   -- VarWChar(10)
  "ConstOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstTel" NVARCHAR(15),                                   -- VarWChar(15)
  "SiteAddress11" NVARCHAR(8),                               -- VarWChar(8)
  "SiteAddress12" NVARCHAR(100),                             -- VarWChar(100)
  "SiteAddress21" NVARCHAR(8),                               -- VarWChar(8)
  "SiteAddress22" NVARCHAR(100),                             -- VarWChar(100)
  "StructureNumber" NVARCHAR(2),                             -- VarWChar(2)
  "StructureKind" NVARCHAR(5),                               -- VarWChar(5)
  "StructureKindName" NVARCHAR(44),                          -- VarWChar(44)
  "StructureHeight" DOUBLE,                                  -- param types disagree: Doublex9, Singlex4, Decimalx3
  "StructureStructure" NVARCHAR(40),                         -- VarWChar(40)
  "StructureConst1" SMALLINT,                                -- SmallInt (Int16)
  "StructureConst2" NVARCHAR(20),                            -- VarWChar(20)
  "StructureOther" NVARCHAR(60),                             -- VarWChar(60)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate01Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Name" NVARCHAR(40),                             -- VarWChar(40)
  "SpecDate02Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate02Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate02Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Name" NVARCHAR(40),                             -- VarWChar(40)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table12-1_HousingID" ON "Table12-1" ("HousingID");

-- Table13: 8 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx1, MAPx2, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/AppliForm05, 001/DeleteDB, 001/PrintForm05
CREATE TABLE IF NOT EXISTS "Table13" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64)                                  -- VarWChar(64)
);
CREATE INDEX IF NOT EXISTS "IX_Table13_HousingID" ON "Table13" ("HousingID");

-- Table14: 72 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx3, MAPx1, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm05, 001/DeleteDB, 001/PrintForm05, 002/PrintForm13
CREATE TABLE IF NOT EXISTS "Table14" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "OwnerKana" NVARCHAR(100),                                 -- sizes disagree: 64,100
  "OwnerName" NVARCHAR(64),                                  -- sizes disagree: 20,64
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Designer1Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer1Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer1Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer1Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer1Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer1Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer1Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer1Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer1Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer1Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer1Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer2Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer2Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer2Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer2Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer2Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer2Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer2Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer2Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer2Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer2Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer2Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer3Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer3Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer3Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer3Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer3Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer3Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer3Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer3Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer3Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer3Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer3Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer4Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer4Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer4Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer4Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer4Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer4Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer4Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer4Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer4Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer4Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer4Books" NVARCHAR(80)                              -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table14_HousingID" ON "Table14" ("HousingID");

-- Table14-1: 43 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm05, 001/DeleteDB, 001/PrintForm05, 002/PrintForm13
CREATE TABLE IF NOT EXISTS "Table14-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstRegist" NVARCHAR(12),                                -- VarWChar(12)
  "ConstNum" NVARCHAR(10),                                   -- VarWChar(10)
  "ConstOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstTel" NVARCHAR(15),                                   -- VarWChar(15)
  "SiteAddress11" NVARCHAR(8),                               -- VarWChar(8)
  "SiteAddress12" NVARCHAR(100),                             -- VarWChar(100)
  "SiteAddress21" NVARCHAR(8),                               -- VarWChar(8)
  "SiteAddress22" NVARCHAR(100),                             -- VarWChar(100)
  "SiteAreaUse" NVARCHAR(12),                                -- VarWChar(12)
  "SiteAreaOtherAddress" NVARCHAR(40),                       -- VarWChar(40)
  "StructureClass" NVARCHAR(5),                              -- VarWChar(5)
  "StructureClassName" NVARCHAR(34),                         -- VarWChar(34)
  "StructureHeight" DOUBLE,                                  -- param types disagree: Doublex14, Singlex4
  "StructureConst1" SMALLINT,                                -- SmallInt (Int16)
  "StructureConst2" NVARCHAR(20),                            -- VarWChar(20)
  "StructureArea1" DOUBLE,                                   -- param types disagree: Doublex12, Singlex6
  "StructureArea2" DOUBLE,                                   -- param types disagree: Doublex12, Singlex6
  "StructureNum1" SMALLINT,                                  -- SmallInt (Int16)
  "StructureNum2" SMALLINT,                                  -- SmallInt (Int16)
  "StructureOther" NVARCHAR(60),                             -- VarWChar(60)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate01Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Name" NVARCHAR(40),                             -- VarWChar(40)
  "SpecDate02Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate02Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate02Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Name" NVARCHAR(40),                             -- VarWChar(40)
  "Permission" NVARCHAR(40)                                  -- VarWChar(40)
);
CREATE INDEX IF NOT EXISTS "IX_Table14-1_HousingID" ON "Table14-1" ("HousingID");

-- Table16: 16 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2, 002/AppliForm09, 002/PrintForm09
CREATE TABLE IF NOT EXISTS "Table16" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "Designer" NVARCHAR(64),                                   -- VarWChar(64)
  "Designer2" NVARCHAR(64),                                  -- VarWChar(64)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "BondNote" NVARCHAR(80)                                    -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table16_HousingID" ON "Table16" ("HousingID");

-- Table17: 14 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2, 002/AppliForm12, 002/PrintForm12
CREATE TABLE IF NOT EXISTS "Table17" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "BondNote" NVARCHAR(80)                                    -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table17_HousingID" ON "Table17" ("HousingID");

-- Table18: 14 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2, 002/AppliForm13, 002/PrintForm13
CREATE TABLE IF NOT EXISTS "Table18" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "BondNote" NVARCHAR(80)                                    -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table18_HousingID" ON "Table18" ("HousingID");

-- Table19: 15 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB, 002/AppliForm10, 002/PrintForm10
CREATE TABLE IF NOT EXISTS "Table19" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "Numb" NVARCHAR(10),                                       -- VarWChar(10)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "BondNote" NVARCHAR(80)                                    -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table19_HousingID" ON "Table19" ("HousingID");

-- Table20: 15 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB, 002/AppliForm11, 002/PrintForm11
CREATE TABLE IF NOT EXISTS "Table20" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "Numb" NVARCHAR(10),                                       -- VarWChar(10)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "BondNote" NVARCHAR(80)                                    -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table20_HousingID" ON "Table20" ("HousingID");

-- Table21: 91 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx2, MAPx3, SELECTx2, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB, 001/PrintForm06
CREATE TABLE IF NOT EXISTS "Table21" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "OwnerKana" NVARCHAR(64),                                  -- VarWChar(64)
  "OwnerName" NVARCHAR(64),                                  -- VarWChar(64)
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Designer1Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer1Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer1Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer1Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer1Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer1Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer1Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer1Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer1Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer1Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer1Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer2Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer2Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer2Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer2Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer2Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer2Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer2Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer2Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer2Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer2Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer2Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer3Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer3Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer3Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer3Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer3Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer3Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer3Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer3Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer3Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer3Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer3Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer4Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer4Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer4Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer4Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer4Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer4Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer4Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer4Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer4Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer4Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer4Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer5sw" SMALLINT,                                    -- SmallInt (Int16)
  "Designer5Name" NVARCHAR(64),                              -- VarWChar(64)
  "Designer5Quolification" NVARCHAR(10),                     -- VarWChar(10)
  "Designer6sw" SMALLINT,                                    -- SmallInt (Int16)
  "Designer6Name" NVARCHAR(64),                              -- VarWChar(64)
  "Designer6Quolification" NVARCHAR(10),                     -- VarWChar(10)
  "Designer7sw" SMALLINT,                                    -- SmallInt (Int16)
  "Designer7Name1" NVARCHAR(64),                             -- VarWChar(64)
  "Designer7Quolification1" NVARCHAR(10),                    -- VarWChar(10)
  "Designer7Name2" NVARCHAR(64),                             -- VarWChar(64)
  "Designer7Quolification2" NVARCHAR(10),                    -- VarWChar(10)
  "Designer7Name3" NVARCHAR(64),                             -- VarWChar(64)
  "Designer7Quolification3" NVARCHAR(10),                    -- VarWChar(10)
  "Designer8sw" SMALLINT,                                    -- SmallInt (Int16)
  "Designer8Name1" NVARCHAR(64),                             -- VarWChar(64)
  "Designer8Quolification1" NVARCHAR(10),                    -- VarWChar(10)
  "Designer8Name2" NVARCHAR(64),                             -- VarWChar(64)
  "Designer8Quolification2" NVARCHAR(10),                    -- VarWChar(10)
  "Designer8Name3" NVARCHAR(64),                             -- VarWChar(64)
  "Designer8Quolification3" NVARCHAR(10)                     -- VarWChar(10)
);
CREATE INDEX IF NOT EXISTS "IX_Table21_HousingID" ON "Table21" ("HousingID");

-- Table21-1: 60 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB, 001/PrintForm06
CREATE TABLE IF NOT EXISTS "Table21-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Equip1Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip1OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip1Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip1Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip1Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip1Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip1Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip1Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip2Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip2OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip2Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip2Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip2Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip2Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip2Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip2Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip3Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip3OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip3Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip3Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip3Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip3Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip3Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip3Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip4Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip4OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip4Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip4Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip4Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip4Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip4Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip4Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super1Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super1Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super1Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super1Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super1Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super1Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super1Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super1Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super1Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super1Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super1Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super2Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super2Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super2Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super2Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super2Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super2Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super2Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super2Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super2Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super2Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super2Books" NVARCHAR(80)                                 -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table21-1_HousingID" ON "Table21-1" ("HousingID");

-- Table21-2: 37 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB, 001/PrintForm06
CREATE TABLE IF NOT EXISTS "Table21-2" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Super3Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super3Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super3Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super3Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super3Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super3Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super3Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super3Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super3Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super3Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super3Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super4Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super4Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super4Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super4Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super4Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super4Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super4Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super4Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super4Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super4Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super4Books" NVARCHAR(80),                                -- VarWChar(80)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstRegist" NVARCHAR(12),                                -- VarWChar(12)
  "ConstNum" NVARCHAR(10),                                   -- VarWChar(10)
  "ConstOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table21-2_HousingID" ON "Table21-2" ("HousingID");

-- Table22: 87 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB, 001/PrintForm06
CREATE TABLE IF NOT EXISTS "Table22" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "CityPlan" SMALLINT,                                       -- SmallInt (Int16)
  "Fire" SMALLINT,                                           -- SmallInt (Int16)
  "OtherAddress" NVARCHAR(40),                               -- VarWChar(40)
  "LoadWidth" DOUBLE,                                        -- param types disagree: Doublex15, Singlex3
  "LoadLength" DOUBLE,                                       -- param types disagree: Doublex15, Singlex3
  "SiteArea0101" DOUBLE,                                     -- param types disagree: Doublex15, Singlex3
  "SiteArea0102" DOUBLE,                                     -- param types disagree: Doublex15, Singlex3
  "SiteArea0103" DOUBLE,                                     -- param types disagree: Doublex15, Singlex3
  "SiteArea0104" DOUBLE,                                     -- param types disagree: Doublex15, Singlex3
  "SiteArea0201" DOUBLE,                                     -- param types disagree: Doublex15, Singlex3
  "SiteArea0202" DOUBLE,                                     -- param types disagree: Doublex15, Singlex3
  "SiteArea0203" DOUBLE,                                     -- param types disagree: Doublex15, Singlex3
  "SiteArea0204" DOUBLE,                                     -- param types disagree: Doublex15, Singlex3
  "SiteAreaUse01" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaUse02" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaUse03" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaUse04" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaCapacity1" DOUBLE,                                -- param types disagree: Doublex15, Singlex3
  "SiteAreaCapacity2" DOUBLE,                                -- param types disagree: Doublex15, Singlex3
  "SiteAreaCapacity3" DOUBLE,                                -- param types disagree: Doublex15, Singlex3
  "SiteAreaCapacity4" DOUBLE,                                -- param types disagree: Doublex15, Singlex3
  "SiteAreaRatio1" DOUBLE,                                   -- param types disagree: Doublex15, Singlex3
  "SiteAreaRatio2" DOUBLE,                                   -- param types disagree: Doublex15, Singlex3
  "SiteAreaRatio3" DOUBLE,                                   -- param types disagree: Doublex15, Singlex3
  "SiteAreaRatio4" DOUBLE,                                   -- param types disagree: Doublex15, Singlex3
  "SiteAreaCapacity" DOUBLE,                                 -- param types disagree: Doublex15, Singlex3
  "SiteAreaRatio" DOUBLE,                                    -- param types disagree: Doublex15, Singlex3
  "SiteAreaNote" NVARCHAR(80),                               -- VarWChar(80)
  "MainUseClass" NVARCHAR(10),                               -- VarWChar(10)
  "MainUseName" NVARCHAR(38),                                -- VarWChar(38)
  "ConstClass" SMALLINT,                                     -- SmallInt (Int16)
  "ConstAreaArea1" DOUBLE,                                   -- param types disagree: Doublex17, Singlex1
  "ConstAreaArea2" DOUBLE,                                   -- param types disagree: Doublex17, Singlex1
  "TotalAreaAll1" DOUBLE,                                    -- param types disagree: Doublex13, Singlex3
  "TotalAreaAll2" DOUBLE,                                    -- param types disagree: Doublex13, Singlex3
  "TotalAreaUnder1" DOUBLE,                                  -- param types disagree: Doublex13, Singlex3
  "TotalAreaUnder2" DOUBLE,                                  -- param types disagree: Doublex13, Singlex3
  "TotalAreaCommon1" DOUBLE,                                 -- param types disagree: Doublex13, Singlex3
  "TotalAreaCommon2" DOUBLE,                                 -- param types disagree: Doublex13, Singlex3
  "TotalAreaGarage1" DOUBLE,                                 -- param types disagree: Doublex13, Singlex3
  "TotalAreaGarage2" DOUBLE,                                 -- param types disagree: Doublex13, Singlex3
  "TotalAreaResidence1" DOUBLE,                              -- param types disagree: Doublex13, Singlex3
  "TotalAreaResidence2" DOUBLE,                              -- param types disagree: Doublex13, Singlex3
  "BuildingNumb" SMALLINT,                                   -- SmallInt (Int16)
  "BuildingOther" SMALLINT,                                  -- SmallInt (Int16)
  "BuildingHeight1" DOUBLE,                                  -- param types disagree: Doublex17, Singlex1
  "BuildingHeight2" DOUBLE,                                  -- param types disagree: Doublex17, Singlex1
  "BuildingLayer0101" SMALLINT,                              -- SmallInt (Int16)
  "BuildingLayer0102" SMALLINT,                              -- SmallInt (Int16)
  "BuildingLayer0201" SMALLINT,                              -- SmallInt (Int16)
  "BuildingLayer0202" SMALLINT,                              -- SmallInt (Int16)
  "BuildingStructure1" NVARCHAR(26),                         -- VarWChar(26)
  "BuildingStructure2" NVARCHAR(26),                         -- VarWChar(26)
  "SpecialCase" SMALLINT,                                    -- SmallInt (Int16)
  "SpecialCaseClass" SMALLINT,                               -- SmallInt (Int16)
  "Permission" NVARCHAR(80),                                 -- VarWChar(80)
  "Permission2" NVARCHAR(80),                                -- VarWChar(80)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate01Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Name" NVARCHAR(40),                             -- VarWChar(40)
  "SpecDate02Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate02Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate02Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Name" NVARCHAR(40),                             -- VarWChar(40)
  "SpecDate03Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate03Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate03Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate03Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate03Name" NVARCHAR(40),                             -- VarWChar(40)
  "Other" NVARCHAR(80),                                      -- VarWChar(80)
  "Fire4" SMALLINT,                                          -- SmallInt (Int16)
  "Fire4Name" NVARCHAR(12)                                   -- VarWChar(12)
);
CREATE INDEX IF NOT EXISTS "IX_Table22_HousingID" ON "Table22" ("HousingID");

-- Table23: 4 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB, 001/PrintForm06
CREATE TABLE IF NOT EXISTS "Table23" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Picture1" NVARCHAR(80),                                   -- VarWChar(80)
  "Picture2" NVARCHAR(80)                                    -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table23_HousingID" ON "Table23" ("HousingID");

-- Table26: 35 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB2, 002/AppliForm17, 002/PrintForm17
CREATE TABLE IF NOT EXISTS "Table26" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "OwnerName" NVARCHAR(64),                                  -- VarWChar(64)
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstTel" NVARCHAR(15),                                   -- VarWChar(15)
  "SuperName" NVARCHAR(20),                                  -- VarWChar(20)
  "SuperOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "SuperMail" NVARCHAR(8),                                   -- VarWChar(8)
  "SuperAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "SuperAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "SuperTel" NVARCHAR(15),                                   -- VarWChar(15)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "RemovalName" NVARCHAR(20),                                -- VarWChar(20)
  "RemovalOfficeName" NVARCHAR(30),                          -- VarWChar(30)
  "RemovalMail" NVARCHAR(8),                                 -- VarWChar(8)
  "RemovalAddress1" NVARCHAR(8),                             -- VarWChar(8)
  "RemovalAddress2" NVARCHAR(100),                           -- VarWChar(100)
  "RemovalTel" NVARCHAR(15),                                 -- VarWChar(15)
  "RemovelApplication" SMALLINT                              -- SmallInt (Int16)
);
CREATE INDEX IF NOT EXISTS "IX_Table26_HousingID" ON "Table26" ("HousingID");

-- Table27: 46 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB2, 002/AppliForm17, 002/PrintForm17
CREATE TABLE IF NOT EXISTS "Table27" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "OwnerClass" SMALLINT,                                     -- SmallInt (Int16)
  "OwnerType" SMALLINT,                                      -- SmallInt (Int16)
  "OwnerCapital" INT,                                        -- Integer (Int32)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "CityPlan" SMALLINT,                                       -- SmallInt (Int16)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "PeriodYear" SMALLINT,                                     -- SmallInt (Int16)
  "PeriodMonth" SMALLINT,                                    -- SmallInt (Int16)
  "ConstClass" SMALLINT,                                     -- SmallInt (Int16)
  "MainUseNum" SMALLINT,                                     -- SmallInt (Int16)
  "MainUseClass1" SMALLINT,                                  -- SmallInt (Int16)
  "MainUseClass2" SMALLINT,                                  -- SmallInt (Int16)
  "MainUseClass3" SMALLINT,                                  -- SmallInt (Int16)
  "BuildingNum1" NVARCHAR(2),                                -- VarWChar(2)
  "BuildingNum2" NVARCHAR(2),                                -- VarWChar(2)
  "BuildingNum3" NVARCHAR(2),                                -- VarWChar(2)
  "BuildingUseClass1" NVARCHAR(6),                           -- VarWChar(6)
  "BuildingUseClass2" NVARCHAR(6),                           -- VarWChar(6)
  "BuildingUseClass3" NVARCHAR(6),                           -- VarWChar(6)
  "BuildingUse1" SMALLINT,                                   -- SmallInt (Int16)
  "BuildingUse2" SMALLINT,                                   -- SmallInt (Int16)
  "BuildingUse3" SMALLINT,                                   -- SmallInt (Int16)
  "BuildingStructure1" SMALLINT,                             -- SmallInt (Int16)
  "BuildingStructure2" SMALLINT,                             -- SmallInt (Int16)
  "BuildingStructure3" SMALLINT,                             -- SmallInt (Int16)
  "BuildingFloorArea1" DOUBLE,                               -- param types disagree: Doublex9, Singlex9
  "BuildingFloorArea2" DOUBLE,                               -- param types disagree: Doublex9, Singlex9
  "BuildingFloorArea3" DOUBLE,                               -- param types disagree: Doublex9, Singlex9
  "BuildingConstExpense1" INT,                               -- Integer (Int32)
  "BuildingConstExpense2" INT,                               -- Integer (Int32)
  "BuildingConstExpense3" INT,                               -- Integer (Int32)
  "BuildingLayer1" SMALLINT,                                 -- SmallInt (Int16)
  "BuildingLayer2" SMALLINT,                                 -- SmallInt (Int16)
  "BuildingLayer3" SMALLINT,                                 -- SmallInt (Int16)
  "BuildingLayerUnder1" SMALLINT,                            -- SmallInt (Int16)
  "BuildingLayerUnder2" SMALLINT,                            -- SmallInt (Int16)
  "BuildingLayerUnder3" SMALLINT,                            -- SmallInt (Int16)
  "BuildingSiteArea" DOUBLE                                  -- param types disagree: Doublex11, Singlex7
);
CREATE INDEX IF NOT EXISTS "IX_Table27_HousingID" ON "Table27" ("HousingID");

-- Table28: 16 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB2, 002/AppliForm17, 002/PrintForm17
CREATE TABLE IF NOT EXISTS "Table28" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Number" SMALLINT,                                         -- SmallInt (Int16)
  "EstablishClass" SMALLINT,                                 -- SmallInt (Int16)
  "FundKind" SMALLINT,                                       -- SmallInt (Int16)
  "ConstMethod" SMALLINT,                                    -- SmallInt (Int16)
  "ResidenceKind" SMALLINT,                                  -- SmallInt (Int16)
  "UseKind" SMALLINT,                                        -- SmallInt (Int16)
  "HouseNum1" SMALLINT,                                      -- SmallInt (Int16)
  "HouseNum2" SMALLINT,                                      -- SmallInt (Int16)
  "HouseNum3" SMALLINT,                                      -- SmallInt (Int16)
  "HouseNum4" SMALLINT,                                      -- SmallInt (Int16)
  "FloorArea1" DOUBLE,                                       -- Double
  "FloorArea2" DOUBLE,                                       -- Double
  "FloorArea3" DOUBLE,                                       -- Double
  "FloorArea4" DOUBLE                                        -- Double
);
CREATE INDEX IF NOT EXISTS "IX_Table28_HousingID" ON "Table28" ("HousingID");

-- Table29: 13 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB2, 002/AppliForm17, 002/PrintForm17
CREATE TABLE IF NOT EXISTS "Table29" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "MainUseNum" SMALLINT,                                     -- SmallInt (Int16)
  "MainUseClass1" SMALLINT,                                  -- SmallInt (Int16)
  "MainUseClass2" SMALLINT,                                  -- SmallInt (Int16)
  "MainUseClass3" SMALLINT,                                  -- SmallInt (Int16)
  "RemovalCause" SMALLINT,                                   -- SmallInt (Int16)
  "StructureClass" SMALLINT,                                 -- SmallInt (Int16)
  "BuildingNumber" SMALLINT,                                 -- SmallInt (Int16)
  "ResidenceNumber" SMALLINT,                                -- SmallInt (Int16)
  "UseKind" SMALLINT,                                        -- SmallInt (Int16)
  "UseArea" DOUBLE,                                          -- Double
  "BuildingPrise" INT                                        -- Integer (Int32)
);
CREATE INDEX IF NOT EXISTS "IX_Table29_HousingID" ON "Table29" ("HousingID");

-- Table31: 11 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/AppliForm07, 001/DeleteDB, 001/PrintForm07
CREATE TABLE IF NOT EXISTS "Table31" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "SuperName" NVARCHAR(64),                                  -- VarWChar(64)
  "SuperName2" NVARCHAR(64),                                 -- VarWChar(64)
  "Item" SMALLINT                                            -- SmallInt (Int16)
);
CREATE INDEX IF NOT EXISTS "IX_Table31_HousingID" ON "Table31" ("HousingID", "Item");

-- Table32: 73 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/AppliForm07, 001/DeleteDB, 001/PrintForm07
CREATE TABLE IF NOT EXISTS "Table32" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "OwnerKana" NVARCHAR(64),                                  -- VarWChar(64)
  "OwnerName" NVARCHAR(64),                                  -- VarWChar(64)
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Designer1Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer1Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer1Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer1Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer1Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer1Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer1Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer1Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer1Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer1Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer1Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer2Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer2Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer2Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer2Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer2Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer2Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer2Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer2Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer2Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer2Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer2Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer3Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer3Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer3Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer3Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer3Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer3Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer3Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer3Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer3Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer3Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer3Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer4Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer4Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer4Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer4Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer4Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer4Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer4Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer4Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer4Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer4Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer4Books" NVARCHAR(80)                              -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table32_HousingID" ON "Table32" ("HousingID", "Item");

-- Table32-1: 63 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx3, MAPx2, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm07, 001/DeleteDB, 001/PrintForm07
CREATE TABLE IF NOT EXISTS "Table32-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Super1Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super1Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super1Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super1Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super1Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super1Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super1Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super1Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super1Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super1Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super1Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super2Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super2Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super2Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super2Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super2Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super2Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super2Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super2Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super2Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super2Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super2Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super3Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super3Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super3Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super3Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super3Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super3Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super3Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super3Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super3Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super3Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super3Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super4Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super4Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super4Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super4Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super4Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super4Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super4Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super4Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super4Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super4Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super4Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip1Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip1OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip1Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip1Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip1Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip1Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip1Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip1Books" NVARCHAR(80)                                 -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table32-1_HousingID" ON "Table32-1" ("HousingID", "Item");

-- Table32-2: 36 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx3, MAPx2, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm07, 001/DeleteDB, 001/PrintForm07
CREATE TABLE IF NOT EXISTS "Table32-2" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Equip2Name" NVARCHAR(20),                                 -- LongVarWChar (Memo) in 4 params
  "Equip2OfficeName" NVARCHAR(30),                           -- LongVarWChar (Memo) in 4 params
  "Equip2Mail" NVARCHAR(8),                                  -- LongVarWChar (Memo) in 4 params
  "Equip2Address1" NVARCHAR(8),                              -- LongVarWChar (Memo) in 4 params
  "Equip2Address2" NVARCHAR(100),                            -- LongVarWChar (Memo) in 4 params
  "Equip2Tel" NVARCHAR(15),                                  -- LongVarWChar (Memo) in 4 params
  "Equip2Num" NVARCHAR(20),                                  -- LongVarWChar (Memo) in 4 params
  "Equip2Books" NVARCHAR(80),                                -- LongVarWChar (Memo) in 4 params
  "Equip3Name" NVARCHAR(20),                                 -- LongVarWChar (Memo) in 4 params
  "Equip3OfficeName" NVARCHAR(30),                           -- LongVarWChar (Memo) in 4 params
  "Equip3Mail" NVARCHAR(8),                                  -- LongVarWChar (Memo) in 4 params
  "Equip3Address1" NVARCHAR(8),                              -- LongVarWChar (Memo) in 4 params
  "Equip3Address2" NVARCHAR(100),                            -- LongVarWChar (Memo) in 4 params
  "Equip3Tel" NVARCHAR(15),                                  -- LongVarWChar (Memo) in 4 params
  "Equip3Num" NVARCHAR(20),                                  -- LongVarWChar (Memo) in 4 params
  "Equip3Books" NVARCHAR(80),                                -- LongVarWChar (Memo) in 4 params
  "Equip4Name" NVARCHAR(20),                                 -- LongVarWChar (Memo) in 4 params
  "Equip4OfficeName" NVARCHAR(30),                           -- LongVarWChar (Memo) in 4 params
  "Equip4Mail" NVARCHAR(8),                                  -- LongVarWChar (Memo) in 4 params
  "Equip4Address1" NVARCHAR(8),                              -- LongVarWChar (Memo) in 4 params
  "Equip4Address2" NVARCHAR(100),                            -- LongVarWChar (Memo) in 4 params
  "Equip4Tel" NVARCHAR(15),                                  -- LongVarWChar (Memo) in 4 params
  "Equip4Num" NVARCHAR(20),                                  -- LongVarWChar (Memo) in 4 params
  "Equip4Books" NVARCHAR(80),                                -- LongVarWChar (Memo) in 4 params
  "ConstName" NVARCHAR(20),                                  -- LongVarWChar (Memo) in 4 params
  "ConstRegist" NVARCHAR(12),                                -- LongVarWChar (Memo) in 4 params
  "ConstNum" NVARCHAR(10),                                   -- LongVarWChar (Memo) in 4 params
  "ConstOfficeName" NVARCHAR(30),                            -- LongVarWChar (Memo) in 4 params
  "ConstMail" NVARCHAR(8),                                   -- LongVarWChar (Memo) in 4 params
  "ConstAddress1" NVARCHAR(8),                               -- LongVarWChar (Memo) in 4 params
  "ConstAddress2" NVARCHAR(100),                             -- LongVarWChar (Memo) in 4 params
  "ConstTel" NVARCHAR(15),                                   -- LongVarWChar (Memo) in 4 params
  "Note" NVARCHAR(80)                                        -- LongVarWChar (Memo) in 6 params
);
CREATE INDEX IF NOT EXISTS "IX_Table32-2_HousingID" ON "Table32-2" ("HousingID", "Item");

-- Table33: 53 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm07, 001/DeleteDB, 001/PrintForm07
CREATE TABLE IF NOT EXISTS "Table33" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "CheckExistenceNum1" NVARCHAR(10),                         -- VarWChar(10)
  "ConstClass" SMALLINT,                                     -- SmallInt (Int16)
  "CheckExistenceNum2" NVARCHAR(40),                         -- VarWChar(40)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "SpecProcessName" NVARCHAR(40),                            -- VarWChar(40)
  "SpecProcessYear" NVARCHAR(2),                             -- VarWChar(2)
  "SpecProcessMonth" NVARCHAR(2),                            -- VarWChar(2)
  "SpecProcessDay" NVARCHAR(2),                              -- VarWChar(2)
  "FloorArea" DOUBLE,                                        -- param types disagree: Doublex14, Singlex4
  "Inspec01Num1" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec01Num2" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec01Name1" NVARCHAR(40),                              -- VarWChar(40)
  "Inspec01Name2" NVARCHAR(40),                              -- VarWChar(40)
  "Inspec01Bonder1" NVARCHAR(20),                            -- VarWChar(20)
  "Inspec01Bonder2" NVARCHAR(20),                            -- VarWChar(20)
  "Inspec01BondNum1" NVARCHAR(30),                           -- VarWChar(30)
  "Inspec01BondNum2" NVARCHAR(30),                           -- VarWChar(30)
  "Inspec01Year1" NVARCHAR(2),                               -- VarWChar(2)
  "Inspec01Month1" NVARCHAR(2),                              -- VarWChar(2)
  "Inspec01Day1" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec01Year2" NVARCHAR(2),                               -- VarWChar(2)
  "Inspec01Month2" NVARCHAR(2),                              -- VarWChar(2)
  "Inspec01Day2" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec02Num1" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec02Num2" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec02Name1" NVARCHAR(40),                              -- VarWChar(40)
  "Inspec02Name2" NVARCHAR(40),                              -- VarWChar(40)
  "Inspec02Year1" NVARCHAR(2),                               -- VarWChar(2)
  "Inspec02Month1" NVARCHAR(2),                              -- VarWChar(2)
  "Inspec02Day1" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec02Year2" NVARCHAR(2),                               -- VarWChar(2)
  "Inspec02Month2" NVARCHAR(2),                              -- VarWChar(2)
  "Inspec02Day2" NVARCHAR(2),                                -- VarWChar(2)
  "ChangeKind" NVARCHAR(30),                                 -- VarWChar(30)
  "ChangeOutline" NVARCHAR(80),                              -- VarWChar(80)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table33_HousingID" ON "Table33" ("HousingID", "Item");

-- Table34: 21 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm07, 001/AppliForm08, 001/DeleteDB, 001/PrintForm07
CREATE TABLE IF NOT EXISTS "Table34" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Situation0101" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0102" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0103" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0104" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0105" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0106" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0201" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0202" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0203" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0204" NVARCHAR(96),                              -- VarWChar(96)
  "Situation0205" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0206" NVARCHAR(96),                              -- VarWChar(96)
  "Situation0301" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0302" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0303" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0304" NVARCHAR(96),                              -- VarWChar(96)
  "Situation0305" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0306" NVARCHAR(96)                               -- VarWChar(96)
);
CREATE INDEX IF NOT EXISTS "IX_Table34_HousingID" ON "Table34" ("HousingID", "Item");

-- Table34-1: 21 columns; sources: CODE-REFSx1, DELETE-WHEREx4, INSERTx4, MAPx4, SELECTx4, UPDATEx4, UPDATE-WHEREx4
--   filled by: 001/AppliForm07, 001/AppliForm08, 001/DeleteDB, 001/PrintForm07
CREATE TABLE IF NOT EXISTS "Table34-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Situation0401" NVARCHAR(50),                              -- LongVarWChar (Memo) in 4 params
  "Situation0402" NVARCHAR(50),                              -- LongVarWChar (Memo) in 4 params
  "Situation0403" NVARCHAR(50),                              -- LongVarWChar (Memo) in 4 params
  "Situation0404" NVARCHAR(60),                              -- LongVarWChar (Memo) in 4 params
  "Situation0405" NVARCHAR(50),                              -- LongVarWChar (Memo) in 4 params
  "Situation0406" NVARCHAR(60),                              -- LongVarWChar (Memo) in 4 params
  "Situation0501" NVARCHAR(50),                              -- LongVarWChar (Memo) in 4 params
  "Situation0502" NVARCHAR(50),                              -- LongVarWChar (Memo) in 4 params
  "Situation0503" NVARCHAR(50),                              -- LongVarWChar (Memo) in 4 params
  "Situation0504" NVARCHAR(60),                              -- LongVarWChar (Memo) in 4 params
  "Situation0505" NVARCHAR(50),                              -- LongVarWChar (Memo) in 4 params
  "Situation0506" NVARCHAR(60),                              -- LongVarWChar (Memo) in 4 params
  "Situation0601" NVARCHAR(70),                              -- LongVarWChar (Memo) in 3 params
  "Situation0602" NVARCHAR(70),                              -- LongVarWChar (Memo) in 3 params
  "Situation0603" NVARCHAR(70),                              -- LongVarWChar (Memo) in 3 params
  "Situation0604" NVARCHAR(84),                              -- LongVarWChar (Memo) in 3 params
  "Situation0605" NVARCHAR(70),                              -- LongVarWChar (Memo) in 3 params
  "Situation0606" NVARCHAR(84)                               -- LongVarWChar (Memo) in 3 params
);
CREATE INDEX IF NOT EXISTS "IX_Table34-1_HousingID" ON "Table34-1" ("HousingID", "Item");

-- Table34-2: 22 columns; sources: CODE-REFSx1, DELETE-WHEREx4, INSERTx4, MAPx4, SELECTx4, UPDATEx4, UPDATE-WHEREx4
--   filled by: 001/AppliForm07, 001/AppliForm08, 001/DeleteDB, 001/PrintForm07
CREATE TABLE IF NOT EXISTS "Table34-2" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Situation0701" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0702" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0703" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0704" NVARCHAR(84),                              -- VarWChar(84)
  "Situation0705" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0706" NVARCHAR(84),                              -- VarWChar(84)
  "Situation0801" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0802" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0803" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0804" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0805" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0806" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0901" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0902" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0903" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0904" NVARCHAR(96),                              -- VarWChar(96)
  "Situation0905" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0906" NVARCHAR(96),                              -- VarWChar(96)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table34-2_HousingID" ON "Table34-2" ("HousingID", "Item");

-- Table41: 11 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/AppliForm08, 001/DeleteDB2, 001/PrintForm08
CREATE TABLE IF NOT EXISTS "Table41" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "SuperName" NVARCHAR(64),                                  -- VarWChar(64)
  "SuperName2" NVARCHAR(64),                                 -- VarWChar(64)
  "Item" SMALLINT                                            -- SmallInt (Int16)
);
CREATE INDEX IF NOT EXISTS "IX_Table41_HousingID" ON "Table41" ("HousingID", "Item");

-- Table42: 73 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx3, MAPx2, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm08, 001/DeleteDB2, 001/PrintForm08
CREATE TABLE IF NOT EXISTS "Table42" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "OwnerKana" NVARCHAR(64),                                  -- VarWChar(64)
  "OwnerName" NVARCHAR(64),                                  -- VarWChar(64)
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Designer1Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer1Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer1Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer1Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer1Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer1Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer1Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer1Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer1Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer1Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer1Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer2Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer2Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer2Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer2Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer2Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer2Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer2Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer2Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer2Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer2Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer2Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer3Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer3Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer3Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer3Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer3Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer3Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer3Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer3Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer3Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer3Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer3Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer4Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer4Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer4Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer4Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer4Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer4Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer4Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer4Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer4Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer4Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer4Books" NVARCHAR(80)                              -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table42_HousingID" ON "Table42" ("HousingID", "Item");

-- Table42-1: 63 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm08, 001/DeleteDB2, 001/PrintForm08
CREATE TABLE IF NOT EXISTS "Table42-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Super1Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super1Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super1Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super1Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super1Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super1Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super1Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super1Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super1Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super1Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super1Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super2Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super2Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super2Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super2Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super2Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super2Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super2Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super2Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super2Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super2Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super2Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super3Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super3Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super3Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super3Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super3Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super3Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super3Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super3Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super3Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super3Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super3Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super4Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super4Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super4Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super4Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super4Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super4Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super4Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super4Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super4Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super4Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super4Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip1Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip1OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip1Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip1Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip1Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip1Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip1Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip1Books" NVARCHAR(80)                                 -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table42-1_HousingID" ON "Table42-1" ("HousingID", "Item");

-- Table42-2: 36 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm08, 001/DeleteDB2, 001/PrintForm08
CREATE TABLE IF NOT EXISTS "Table42-2" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Equip2Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip2OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip2Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip2Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip2Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip2Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip2Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip2Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip3Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip3OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip3Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip3Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip3Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip3Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip3Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip3Books" NVARCHAR(80),                                -- VarWChar(80)
  "Equip4Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Equip4OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Equip4Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Equip4Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Equip4Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Equip4Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Equip4Num" NVARCHAR(20),                                  -- VarWChar(20)
  "Equip4Books" NVARCHAR(80),                                -- VarWChar(80)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstRegist" NVARCHAR(12),                                -- VarWChar(12)
  "ConstNum" NVARCHAR(10),                                   -- VarWChar(10)
  "ConstOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table42-2_HousingID" ON "Table42-2" ("HousingID", "Item");

-- Table43: 39 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/AppliForm08, 001/DeleteDB2, 001/PrintForm08
CREATE TABLE IF NOT EXISTS "Table43" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "CheckExistenceNum1" NVARCHAR(10),                         -- VarWChar(10)
  "ConstClass" SMALLINT,                                     -- SmallInt (Int16)
  "CheckExistenceNum2" NVARCHAR(40),                         -- VarWChar(40)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "FloorArea" DOUBLE,                                        -- Double
  "Inspec01Num1" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec01Num2" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec01Name1" NVARCHAR(40),                              -- VarWChar(40)
  "Inspec01Name2" NVARCHAR(40),                              -- VarWChar(40)
  "Inspec01Bonder1" NVARCHAR(20),                            -- VarWChar(20)
  "Inspec01Bonder2" NVARCHAR(20),                            -- VarWChar(20)
  "Inspec01BondNum1" NVARCHAR(30),                           -- VarWChar(30)
  "Inspec01BondNum2" NVARCHAR(30),                           -- VarWChar(30)
  "Inspec01Year1" NVARCHAR(2),                               -- VarWChar(2)
  "Inspec01Month1" NVARCHAR(2),                              -- VarWChar(2)
  "Inspec01Day1" NVARCHAR(2),                                -- VarWChar(2)
  "Inspec01Year2" NVARCHAR(2),                               -- VarWChar(2)
  "Inspec01Month2" NVARCHAR(2),                              -- VarWChar(2)
  "Inspec01Day2" NVARCHAR(2),                                -- VarWChar(2)
  "ChangeKind" NVARCHAR(30),                                 -- VarWChar(30)
  "ChangeOutline" NVARCHAR(80),                              -- VarWChar(80)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table43_HousingID" ON "Table43" ("HousingID", "Item");

-- Table44: 21 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm08, 001/DeleteDB2, 001/PrintForm08
CREATE TABLE IF NOT EXISTS "Table44" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Situation0101" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0102" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0103" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0104" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0105" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0106" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0201" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0202" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0203" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0204" NVARCHAR(96),                              -- VarWChar(96)
  "Situation0205" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0206" NVARCHAR(96),                              -- VarWChar(96)
  "Situation0301" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0302" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0303" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0304" NVARCHAR(96),                              -- VarWChar(96)
  "Situation0305" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0306" NVARCHAR(96)                               -- VarWChar(96)
);
CREATE INDEX IF NOT EXISTS "IX_Table44_HousingID" ON "Table44" ("HousingID", "Item");

-- Table44-1: 21 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm08, 001/DeleteDB2, 001/PrintForm08
CREATE TABLE IF NOT EXISTS "Table44-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Situation0401" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0402" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0403" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0404" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0405" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0406" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0501" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0502" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0503" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0504" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0505" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0506" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0601" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0602" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0603" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0604" NVARCHAR(84),                              -- VarWChar(84)
  "Situation0605" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0606" NVARCHAR(84)                               -- VarWChar(84)
);
CREATE INDEX IF NOT EXISTS "IX_Table44-1_HousingID" ON "Table44-1" ("HousingID", "Item");

-- Table44-2: 22 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm08, 001/DeleteDB2, 001/PrintForm08
CREATE TABLE IF NOT EXISTS "Table44-2" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Situation0701" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0702" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0703" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0704" NVARCHAR(84),                              -- VarWChar(84)
  "Situation0705" NVARCHAR(70),                              -- VarWChar(70)
  "Situation0706" NVARCHAR(84),                              -- VarWChar(84)
  "Situation0801" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0802" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0803" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0804" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0805" NVARCHAR(50),                              -- VarWChar(50)
  "Situation0806" NVARCHAR(60),                              -- VarWChar(60)
  "Situation0901" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0902" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0903" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0904" NVARCHAR(96),                              -- VarWChar(96)
  "Situation0905" NVARCHAR(80),                              -- VarWChar(80)
  "Situation0906" NVARCHAR(96),                              -- VarWChar(96)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table44-2_HousingID" ON "Table44-2" ("HousingID", "Item");

-- Table51: 11 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, TYPED-DSx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2, 002/AppliForm19
CREATE TABLE IF NOT EXISTS "Table51" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstTel" NVARCHAR(15)                                    -- VarWChar(15)
);
CREATE INDEX IF NOT EXISTS "IX_Table51_HousingID" ON "Table51" ("HousingID");

-- Table52: 18 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2, 002/AppliForm19
CREATE TABLE IF NOT EXISTS "Table52" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "RemovalAddress1" NVARCHAR(8),                             -- VarWChar(8)
  "RemovalAddress2" NVARCHAR(100),                           -- VarWChar(100)
  "RemovalDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "RemovalDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "RemovalDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "MainUseNum" SMALLINT,                                     -- SmallInt (Int16)
  "MainUseClass1" SMALLINT,                                  -- SmallInt (Int16)
  "MainUseClass2" SMALLINT,                                  -- SmallInt (Int16)
  "MainUseClass3" SMALLINT,                                  -- SmallInt (Int16)
  "RemovalCause" SMALLINT,                                   -- SmallInt (Int16)
  "StructureClass" SMALLINT,                                 -- SmallInt (Int16)
  "BuildingNumb" SMALLINT,                                   -- SmallInt (Int16)
  "HouseNumb" SMALLINT,                                      -- SmallInt (Int16)
  "HouseUse" SMALLINT,                                       -- SmallInt (Int16)
  "FloorArea" DOUBLE,                                        -- Double
  "BuildingPrise" INT                                        -- Integer (Int32)
);
CREATE INDEX IF NOT EXISTS "IX_Table52_HousingID" ON "Table52" ("HousingID");

-- Table53: 9 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2
CREATE TABLE IF NOT EXISTS "Table53" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "Item" SMALLINT                                            -- SmallInt (Int16)
);
CREATE INDEX IF NOT EXISTS "IX_Table53_HousingID" ON "Table53" ("HousingID", "Item");

-- Table54: 49 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx1, SELECTx2, TYPED-DSx1, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB2
CREATE TABLE IF NOT EXISTS "Table54" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "OwnerKana" NVARCHAR(100),                                 -- sizes disagree: 64,100
  "OwnerName" NVARCHAR(64),                                  -- sizes disagree: 20,64
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "InstallationAddress1" NVARCHAR(8),                        -- VarWChar(8)
  "InstallationAddress2" NVARCHAR(100),                      -- VarWChar(100)
  "InstallationKana" NVARCHAR(80),                           -- VarWChar(80)
  "InstallationName" NVARCHAR(60),                           -- VarWChar(60)
  "Use" NVARCHAR(40),                                        -- VarWChar(40)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "UsePeriodYear1" NVARCHAR(2),                              -- VarWChar(2)
  "UsePeriodmonth1" NVARCHAR(2),                             -- VarWChar(2)
  "UsePeriodDay1" NVARCHAR(2),                               -- VarWChar(2)
  "UsePeriodYear2" NVARCHAR(2),                              -- VarWChar(2)
  "UsePeriodmonth2" NVARCHAR(2),                             -- VarWChar(2)
  "UsePeriodDay2" NVARCHAR(2),                               -- VarWChar(2)
  "Reason" NVARCHAR(60),                                     -- VarWChar(60)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table54_HousingID" ON "Table54" ("HousingID", "Item");

-- Table55: 9 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2
CREATE TABLE IF NOT EXISTS "Table55" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64)                                  -- VarWChar(64)
);
CREATE INDEX IF NOT EXISTS "IX_Table55_HousingID" ON "Table55" ("HousingID", "Item");

-- Table56: 44 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx2, TYPED-DSx1, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB2
CREATE TABLE IF NOT EXISTS "Table56" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Item" SMALLINT,                                           -- SmallInt (Int16)
  "OwnerKana" NVARCHAR(100),                                 -- sizes disagree: 64,100
  "OwnerName" NVARCHAR(64),                                  -- sizes disagree: 20,64
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "InstallationAddress1" NVARCHAR(8),                        -- VarWChar(8)
  "InstallationAddress2" NVARCHAR(100),                      -- VarWChar(100)
  "InstallationKana" NVARCHAR(80),                           -- VarWChar(80)
  "InstallationName" NVARCHAR(60),                           -- VarWChar(60)
  "Use" NVARCHAR(40),                                        -- VarWChar(40)
  "UsePeriodYear1" NVARCHAR(2),                              -- VarWChar(2)
  "UsePeriodmonth1" NVARCHAR(2),                             -- VarWChar(2)
  "UsePeriodDay1" NVARCHAR(2),                               -- VarWChar(2)
  "UsePeriodYear2" NVARCHAR(2),                              -- VarWChar(2)
  "UsePeriodmonth2" NVARCHAR(2),                             -- VarWChar(2)
  "UsePeriodDay2" NVARCHAR(2),                               -- VarWChar(2)
  "Reason" NVARCHAR(60),                                     -- VarWChar(60)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table56_HousingID" ON "Table56" ("HousingID", "Item");

-- Table61: 8 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2, 002/AppliForm22
CREATE TABLE IF NOT EXISTS "Table61" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "NotificationName" NVARCHAR(64),                           -- VarWChar(64)
  "NotificationName2" NVARCHAR(64)                           -- VarWChar(64)
);
CREATE INDEX IF NOT EXISTS "IX_Table61_HousingID" ON "Table61" ("HousingID");

-- Table62: 55 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, TYPED-DSx1, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB2, 002/AppliForm22
CREATE TABLE IF NOT EXISTS "Table62" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "OwnerKana" NVARCHAR(100),                                 -- sizes disagree: 64,100
  "OwnerName" NVARCHAR(64),                                  -- sizes disagree: 20,64
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "InstallationKana" NVARCHAR(80),                           -- VarWChar(80)
  "InstallationName" NVARCHAR(60),                           -- VarWChar(60)
  "Area" NVARCHAR(20),                                       -- VarWChar(20)
  "Use" NVARCHAR(20),                                        -- VarWChar(20)
  "BuildingStructure1" NVARCHAR(26),                         -- VarWChar(26)
  "BuildingStructure2" NVARCHAR(26),                         -- VarWChar(26)
  "BuildingLayer1" SMALLINT,                                 -- SmallInt (Int16)
  "BuildingLayer2" SMALLINT,                                 -- SmallInt (Int16)
  "SiteArea" DOUBLE,                                         -- param types disagree: Doublex9, Singlex3
  "ConstAreaArea" DOUBLE,                                    -- param types disagree: Doublex9, Singlex3
  "TotalArea" DOUBLE,                                        -- param types disagree: Doublex9, Singlex3
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "UsePeriodYear1" NVARCHAR(2),                              -- VarWChar(2)
  "UsePeriodmonth1" NVARCHAR(2),                             -- VarWChar(2)
  "UsePeriodDay1" NVARCHAR(2),                               -- VarWChar(2)
  "UsePeriodYear2" NVARCHAR(2),                              -- VarWChar(2)
  "UsePeriodmonth2" NVARCHAR(2),                             -- VarWChar(2)
  "UsePeriodDay2" NVARCHAR(2),                               -- VarWChar(2)
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "TemporaryUseNum" NVARCHAR(20),                            -- VarWChar(20)
  "TemporaryUseYear" NVARCHAR(2),                            -- VarWChar(2)
  "TemporaryUseMonth" NVARCHAR(2),                           -- VarWChar(2)
  "TemporaryUseDay" NVARCHAR(2),                             -- VarWChar(2)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table62_HousingID" ON "Table62" ("HousingID");

-- Table64: 8 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/AppliForm02, 001/DeleteDB2, 001/PrintForm02
CREATE TABLE IF NOT EXISTS "Table64" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64)                                  -- VarWChar(64)
);
CREATE INDEX IF NOT EXISTS "IX_Table64_HousingID" ON "Table64" ("HousingID");

-- Table65: 72 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx3, MAPx2, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm02, 001/DeleteDB2, 001/PrintForm02, 002/PrintForm10
CREATE TABLE IF NOT EXISTS "Table65" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "OwnerKana" NVARCHAR(100),                                 -- sizes disagree: 64,100
  "OwnerName" NVARCHAR(64),                                  -- sizes disagree: 20,64
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Designer1Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer1Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer1Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer1Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer1Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer1Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer1Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer1Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer1Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer1Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer1Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer2Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer2Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer2Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer2Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer2Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer2Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer2Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer2Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer2Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer2Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer2Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer3Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer3Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer3Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer3Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer3Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer3Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer3Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer3Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer3Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer3Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer3Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer4Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer4Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer4Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer4Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer4Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer4Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer4Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer4Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer4Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer4Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer4Books" NVARCHAR(80)                              -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table65_HousingID" ON "Table65" ("HousingID");

-- Table65-1: 39 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm02, 001/DeleteDB2, 001/PrintForm02, 002/PrintForm10
CREATE TABLE IF NOT EXISTS "Table65-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstRegist" NVARCHAR(12),                                -- VarWChar(12)
  "ConstNum" NVARCHAR(10),                                   -- VarWChar(10)
  "ConstOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstTel" NVARCHAR(15),                                   -- VarWChar(15)
  "InstallationAddress1" NVARCHAR(8),                        -- VarWChar(8)
  "InstallationAddress2" NVARCHAR(50),                       -- VarWChar(50)
  "InstallationKana" NVARCHAR(80),                           -- VarWChar(80)
  "InstallationName" NVARCHAR(60),                           -- VarWChar(60)
  "InstallationUse" NVARCHAR(60),                            -- VarWChar(60)
  "ElevatorNumber" SMALLINT,                                 -- SmallInt (Int16)
  "ElevatorKind" NVARCHAR(16),                               -- VarWChar(16)
  "ElevatorUse" NVARCHAR(12),                                -- VarWChar(12)
  "ElevatorLoad" INT,                                        -- Integer (Int32)
  "ElevatorCapacity" SMALLINT,                               -- SmallInt (Int16)
  "ElevatorSpeed" SMALLINT,                                  -- SmallInt (Int16)
  "ElevatorOther" NVARCHAR(60),                              -- VarWChar(60)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate01Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Name" NVARCHAR(40),                             -- VarWChar(40)
  "SpecDate02Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate02Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate02Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Name" NVARCHAR(40),                             -- VarWChar(40)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table65-1_HousingID" ON "Table65-1" ("HousingID");

-- Table66: 8 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/AppliForm03, 001/DeleteDB2, 001/PrintForm03
CREATE TABLE IF NOT EXISTS "Table66" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64)                                  -- VarWChar(64)
);
CREATE INDEX IF NOT EXISTS "IX_Table66_HousingID" ON "Table66" ("HousingID");

-- Table67: 72 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm03, 001/DeleteDB2, 001/PrintForm03, 002/PrintForm11
CREATE TABLE IF NOT EXISTS "Table67" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "OwnerKana" NVARCHAR(100),                                 -- sizes disagree: 64,100
  "OwnerName" NVARCHAR(64),                                  -- sizes disagree: 20,64
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Designer1Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer1Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer1Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer1Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer1Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer1Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer1Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer1Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer1Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer1Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer1Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer2Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer2Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer2Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer2Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer2Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer2Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer2Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer2Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer2Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer2Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer2Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer3Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer3Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer3Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer3Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer3Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer3Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer3Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer3Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer3Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer3Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer3Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer4Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer4Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer4Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer4Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer4Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer4Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer4Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer4Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer4Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer4Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer4Books" NVARCHAR(80)                              -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table67_HousingID" ON "Table67" ("HousingID");

-- Table67-1: 33 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx3, MAPx2, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/AppliForm03, 001/DeleteDB2, 001/PrintForm03, 002/PrintForm11
CREATE TABLE IF NOT EXISTS "Table67-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstRegist" NVARCHAR(12),                                -- VarWChar(12)
  "ConstNum" NVARCHAR(10),                                   -- VarWChar(10)
  "ConstOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstTel" NVARCHAR(15),                                   -- VarWChar(15)
  "InstallationAddress1" NVARCHAR(8),                        -- VarWChar(8)
  "InstallationAddress2" NVARCHAR(50),                       -- VarWChar(50)
  "InstallationKana" NVARCHAR(80),                           -- VarWChar(80)
  "InstallationName" NVARCHAR(60),                           -- VarWChar(60)
  "InstallationUse" NVARCHAR(60),                            -- VarWChar(60)
  "EquipmentNote" NVARCHAR(80),                              -- VarWChar(80)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate01Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate01Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate01Name" NVARCHAR(40),                             -- VarWChar(40)
  "SpecDate02Num" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Year" NVARCHAR(2),                              -- VarWChar(2)
  "SpecDate02Month" NVARCHAR(2),                             -- VarWChar(2)
  "SpecDate02Day" NVARCHAR(2),                               -- VarWChar(2)
  "SpecDate02Name" NVARCHAR(40),                             -- VarWChar(40)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table67-1_HousingID" ON "Table67-1" ("HousingID");

-- Table71: 31 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, TYPED-DSx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2, 002/AppliForm14, 002/PrintForm14
CREATE TABLE IF NOT EXISTS "Table71" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Law10" NVARCHAR(6),                                       -- VarWChar(6)
  "Law11" NVARCHAR(6),                                       -- VarWChar(6)
  "Law20" NVARCHAR(6),                                       -- VarWChar(6)
  "Law21" NVARCHAR(6),                                       -- VarWChar(6)
  "Law30" NVARCHAR(6),                                       -- VarWChar(6)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "ApplicantKana" NVARCHAR(64),                              -- VarWChar(64)
  "ApplicantName" NVARCHAR(64),                              -- VarWChar(64)
  "ApplicantMail" NVARCHAR(8),                               -- VarWChar(8)
  "ApplicantAddress1" NVARCHAR(8),                           -- VarWChar(8)
  "ApplicantAddress2" NVARCHAR(100),                         -- VarWChar(100)
  "ApplicantTel" NVARCHAR(15),                               -- VarWChar(15)
  "DesignerQuolification" NVARCHAR(4),                       -- VarWChar(4)
  "DesignerRegist1" NVARCHAR(12),                            -- VarWChar(12)
  "DesignerNum1" NVARCHAR(10),                               -- VarWChar(10)
  "DesignerName" NVARCHAR(20),                               -- VarWChar(20)
  "DesignerOffice" NVARCHAR(4),                              -- VarWChar(4)
  "DesignerRegist2" NVARCHAR(8),                             -- VarWChar(8)
  "DesignerNum2" NVARCHAR(10),                               -- VarWChar(10)
  "DesignerOfficeName" NVARCHAR(30),                         -- VarWChar(30)
  "DesignerMail" NVARCHAR(8),                                -- VarWChar(8)
  "DesignerAddress1" NVARCHAR(8),                            -- VarWChar(8)
  "DesignerAddress2" NVARCHAR(100),                          -- VarWChar(100)
  "DesignerTel" NVARCHAR(15)                                 -- VarWChar(15)
);
CREATE INDEX IF NOT EXISTS "IX_Table71_HousingID" ON "Table71" ("HousingID");

-- Table72: 60 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB2, 002/AppliForm14, 002/PrintForm14
CREATE TABLE IF NOT EXISTS "Table72" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "Fire" SMALLINT,                                           -- SmallInt (Int16)
  "Fire4" SMALLINT,                                          -- SmallInt (Int16)
  "Fire4Name" NVARCHAR(12),                                  -- VarWChar(12)
  "OtherAddress" NVARCHAR(40),                               -- VarWChar(40)
  "LoadWidth" DOUBLE,                                        -- Double
  "LoadLength" DOUBLE,                                       -- Double
  "SiteArea0101" DOUBLE,                                     -- Double
  "SiteArea0102" DOUBLE,                                     -- Double
  "SiteArea0103" DOUBLE,                                     -- Double
  "SiteArea0104" DOUBLE,                                     -- Double
  "SiteArea0201" DOUBLE,                                     -- Double
  "SiteArea0202" DOUBLE,                                     -- Double
  "SiteArea0203" DOUBLE,                                     -- Double
  "SiteArea0204" DOUBLE,                                     -- Double
  "SiteAreaUse01" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaUse02" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaUse03" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaUse04" NVARCHAR(12),                              -- VarWChar(12)
  "SiteAreaCapacity1" DOUBLE,                                -- Double
  "SiteAreaCapacity2" DOUBLE,                                -- Double
  "SiteAreaCapacity3" DOUBLE,                                -- Double
  "SiteAreaCapacity4" DOUBLE,                                -- Double
  "SiteAreaRatio1" DOUBLE,                                   -- Double
  "SiteAreaRatio2" DOUBLE,                                   -- Double
  "SiteAreaRatio3" DOUBLE,                                   -- Double
  "SiteAreaRatio4" DOUBLE,                                   -- Double
  "SiteAreaCapacity" DOUBLE,                                 -- Double
  "SiteAreaRatio" DOUBLE,                                    -- Double
  "SiteAreaNote" NVARCHAR(80),                               -- VarWChar(80)
  "MainUseClass" NVARCHAR(10),                               -- VarWChar(10)
  "MainUseName" NVARCHAR(38),                                -- VarWChar(38)
  "ConstClass" SMALLINT,                                     -- SmallInt (Int16)
  "ConstAreaArea1" DOUBLE,                                   -- Double
  "ConstAreaArea2" DOUBLE,                                   -- Double
  "TotalAreaAll1" DOUBLE,                                    -- Double
  "TotalAreaAll2" DOUBLE,                                    -- Double
  "TotalAreaUnder1" DOUBLE,                                  -- Double
  "TotalAreaUnder2" DOUBLE,                                  -- Double
  "TotalAreaCommon1" DOUBLE,                                 -- Double
  "TotalAreaCommon2" DOUBLE,                                 -- Double
  "TotalAreaGarage1" DOUBLE,                                 -- Double
  "TotalAreaGarage2" DOUBLE,                                 -- Double
  "TotalAreaResidence1" DOUBLE,                              -- Double
  "TotalAreaResidence2" DOUBLE,                              -- Double
  "BuildingNumb" SMALLINT,                                   -- SmallInt (Int16)
  "BuildingOther" SMALLINT,                                  -- SmallInt (Int16)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "Other" NVARCHAR(80),                                      -- VarWChar(80)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table72_HousingID" ON "Table72" ("HousingID");

-- Table73: 59 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB2, 002/AppliForm14, 002/PrintForm14
CREATE TABLE IF NOT EXISTS "Table73" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Number" SMALLINT,                                         -- SmallInt (Int16)
  "ConstClass" SMALLINT,                                     -- SmallInt (Int16)
  "Structure1" NVARCHAR(26),                                 -- VarWChar(26)
  "Structure2" NVARCHAR(26),                                 -- VarWChar(26)
  "HeightMax" DOUBLE,                                        -- Double
  "HeightEavesMax" DOUBLE,                                   -- Double
  "FloorArea1101" NVARCHAR(2),                               -- VarWChar(2)
  "FloorArea1102" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea1103" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea1104" DOUBLE,                                    -- Double
  "FloorArea1105" DOUBLE,                                    -- Double
  "FloorArea1202" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea1203" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea1204" DOUBLE,                                    -- Double
  "FloorArea1205" DOUBLE,                                    -- Double
  "FloorArea1302" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea1303" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea1304" DOUBLE,                                    -- Double
  "FloorArea1305" DOUBLE,                                    -- Double
  "FloorArea1402" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea1403" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea1404" DOUBLE,                                    -- Double
  "FloorArea1405" DOUBLE,                                    -- Double
  "FloorArea2101" NVARCHAR(2),                               -- VarWChar(2)
  "FloorArea2102" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea2103" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea2104" DOUBLE,                                    -- Double
  "FloorArea2105" DOUBLE,                                    -- Double
  "FloorArea2202" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea2203" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea2204" DOUBLE,                                    -- Double
  "FloorArea2205" DOUBLE,                                    -- Double
  "FloorArea2302" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea2303" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea2304" DOUBLE,                                    -- Double
  "FloorArea2305" DOUBLE,                                    -- Double
  "FloorArea2402" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea2403" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea2404" DOUBLE,                                    -- Double
  "FloorArea2405" DOUBLE,                                    -- Double
  "FloorArea3101" NVARCHAR(2),                               -- VarWChar(2)
  "FloorArea3102" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea3103" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea3104" DOUBLE,                                    -- Double
  "FloorArea3105" DOUBLE,                                    -- Double
  "FloorArea3202" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea3203" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea3204" DOUBLE,                                    -- Double
  "FloorArea3205" DOUBLE,                                    -- Double
  "FloorArea3302" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea3303" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea3304" DOUBLE,                                    -- Double
  "FloorArea3305" DOUBLE,                                    -- Double
  "FloorArea3402" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea3403" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea3404" DOUBLE,                                    -- Double
  "FloorArea3405" DOUBLE                                     -- Double
);
CREATE INDEX IF NOT EXISTS "IX_Table73_HousingID" ON "Table73" ("HousingID");

-- Table73-1: 59 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB2, 002/AppliForm14, 002/PrintForm14
CREATE TABLE IF NOT EXISTS "Table73-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Number" SMALLINT,                                         -- SmallInt (Int16)
  "FloorArea4101" NVARCHAR(2),                               -- VarWChar(2)
  "FloorArea4102" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea4103" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea4104" DOUBLE,                                    -- Double
  "FloorArea4105" DOUBLE,                                    -- Double
  "FloorArea4202" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea4203" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea4204" DOUBLE,                                    -- Double
  "FloorArea4205" DOUBLE,                                    -- Double
  "FloorArea4302" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea4303" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea4304" DOUBLE,                                    -- Double
  "FloorArea4305" DOUBLE,                                    -- Double
  "FloorArea4402" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea4403" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea4404" DOUBLE,                                    -- Double
  "FloorArea4405" DOUBLE,                                    -- Double
  "FloorArea5101" NVARCHAR(2),                               -- VarWChar(2)
  "FloorArea5102" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea5103" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea5104" DOUBLE,                                    -- Double
  "FloorArea5105" DOUBLE,                                    -- Double
  "FloorArea5202" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea5203" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea5204" DOUBLE,                                    -- Double
  "FloorArea5205" DOUBLE,                                    -- Double
  "FloorArea5302" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea5303" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea5304" DOUBLE,                                    -- Double
  "FloorArea5305" DOUBLE,                                    -- Double
  "FloorArea5402" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea5403" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea5404" DOUBLE,                                    -- Double
  "FloorArea5405" DOUBLE,                                    -- Double
  "FloorArea6101" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea6102" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea6103" DOUBLE,                                    -- Double
  "FloorArea6104" DOUBLE,                                    -- Double
  "FloorArea6201" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea6202" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea6203" DOUBLE,                                    -- Double
  "FloorArea6204" DOUBLE,                                    -- Double
  "FloorArea6301" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea6302" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea6303" DOUBLE,                                    -- Double
  "FloorArea6304" DOUBLE,                                    -- Double
  "FloorArea6401" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea6402" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea6403" DOUBLE,                                    -- Double
  "FloorArea6404" DOUBLE,                                    -- Double
  "FloorArea6501" NVARCHAR(10),                              -- VarWChar(10)
  "FloorArea6502" NVARCHAR(18),                              -- VarWChar(18)
  "FloorArea6503" DOUBLE,                                    -- param types disagree: Doublex17, Singlex1
  "FloorArea6504" DOUBLE,                                    -- param types disagree: Doublex16, Singlex2
  "Other" NVARCHAR(80),                                      -- VarWChar(80)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table73-1_HousingID" ON "Table73-1" ("HousingID");

-- Table74: 27 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2, 002/AppliForm15
CREATE TABLE IF NOT EXISTS "Table74" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Law20" NVARCHAR(6),                                       -- VarWChar(6)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64),                                 -- VarWChar(64)
  "ApplicantKana" NVARCHAR(64),                              -- VarWChar(64)
  "ApplicantName" NVARCHAR(64),                              -- VarWChar(64)
  "ApplicantMail" NVARCHAR(8),                               -- VarWChar(8)
  "ApplicantAddress1" NVARCHAR(8),                           -- VarWChar(8)
  "ApplicantAddress2" NVARCHAR(100),                         -- VarWChar(100)
  "ApplicantTel" NVARCHAR(15),                               -- VarWChar(15)
  "DesignerQuolification" NVARCHAR(4),                       -- VarWChar(4)
  "DesignerRegist1" NVARCHAR(12),                            -- VarWChar(12)
  "DesignerNum1" NVARCHAR(10),                               -- VarWChar(10)
  "DesignerName" NVARCHAR(20),                               -- VarWChar(20)
  "DesignerOffice" NVARCHAR(4),                              -- VarWChar(4)
  "DesignerRegist2" NVARCHAR(8),                             -- VarWChar(8)
  "DesignerNum2" NVARCHAR(10),                               -- VarWChar(10)
  "DesignerOfficeName" NVARCHAR(30),                         -- VarWChar(30)
  "DesignerMail" NVARCHAR(8),                                -- VarWChar(8)
  "DesignerAddress1" NVARCHAR(8),                            -- VarWChar(8)
  "DesignerAddress2" NVARCHAR(100),                          -- VarWChar(100)
  "DesignerTel" NVARCHAR(15)                                 -- VarWChar(15)
);
CREATE INDEX IF NOT EXISTS "IX_Table74_HousingID" ON "Table74" ("HousingID");

-- Table75: 29 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, TYPED-DSx1, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB2, 002/AppliForm15
CREATE TABLE IF NOT EXISTS "Table75" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "Fire" SMALLINT,                                           -- SmallInt (Int16)
  "OtherAddress" NVARCHAR(40),                               -- VarWChar(40)
  "MainUseClass" NVARCHAR(10),                               -- VarWChar(10)
  "MainUseName" NVARCHAR(38),                                -- VarWChar(38)
  "ConstClass" SMALLINT,                                     -- SmallInt (Int16)
  "Structure1" NVARCHAR(26),                                 -- VarWChar(26)
  "Structure2" NVARCHAR(26),                                 -- VarWChar(26)
  "LayerNum1" SMALLINT,                                      -- SmallInt (Int16)
  "LayerNum2" SMALLINT,                                      -- SmallInt (Int16)
  "HeightMax" DOUBLE,                                        -- param types disagree: Doublex6, Singlex6
  "HeightEavesMax" DOUBLE,                                   -- param types disagree: Doublex6, Singlex6
  "SiteArea" DOUBLE,                                         -- param types disagree: Doublex6, Singlex6
  "ConstArea1" DOUBLE,                                       -- param types disagree: Doublex6, Singlex6
  "ConstArea2" DOUBLE,                                       -- param types disagree: Doublex6, Singlex6
  "ConstAreaRatio" DOUBLE,                                   -- param types disagree: Doublex6, Singlex6
  "TotalArea1" DOUBLE,                                       -- param types disagree: Doublex6, Singlex6
  "TotalArea2" DOUBLE,                                       -- param types disagree: Doublex6, Singlex6
  "TotalAreaCapacity" DOUBLE,                                -- param types disagree: Doublex6, Singlex6
  "ContiDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "ContiDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "ContiDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "Reason" NVARCHAR(60),                                     -- VarWChar(60)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table75_HousingID" ON "Table75" ("HousingID");

-- Table76: 11 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx1, MAPx1, SELECTx1, TYPED-DSx1, UPDATEx1, UPDATE-WHEREx1
--   filled by: 001/DeleteDB2, 002/AppliForm16
CREATE TABLE IF NOT EXISTS "Table76" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Law10" NVARCHAR(6),                                       -- VarWChar(6)
  "Law20" NVARCHAR(6),                                       -- VarWChar(6)
  "Law21" NVARCHAR(6),                                       -- VarWChar(6)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "Applicant" NVARCHAR(64),                                  -- VarWChar(64)
  "Applicant2" NVARCHAR(64)                                  -- VarWChar(64)
);
CREATE INDEX IF NOT EXISTS "IX_Table76_HousingID" ON "Table76" ("HousingID");

-- Table77: 43 columns; sources: CODE-REFSx1, DELETE-WHEREx1, INSERTx2, MAPx1, SELECTx2, TYPED-DSx1, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB2, 002/AppliForm16
CREATE TABLE IF NOT EXISTS "Table77" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "ApplicantKana" NVARCHAR(64),                              -- VarWChar(64)
  "ApplicantName" NVARCHAR(64),                              -- VarWChar(64)
  "ApplicantMail" NVARCHAR(8),                               -- VarWChar(8)
  "ApplicantAddress1" NVARCHAR(8),                           -- VarWChar(8)
  "ApplicantAddress2" NVARCHAR(100),                         -- VarWChar(100)
  "ApplicantTel" NVARCHAR(15),                               -- VarWChar(15)
  "DesignerQuolification" NVARCHAR(4),                       -- VarWChar(4)
  "DesignerRegist1" NVARCHAR(12),                            -- VarWChar(12)
  "DesignerNum1" NVARCHAR(10),                               -- VarWChar(10)
  "DesignerName" NVARCHAR(20),                               -- VarWChar(20)
  "DesignerOffice" NVARCHAR(4),                              -- VarWChar(4)
  "DesignerRegist2" NVARCHAR(8),                             -- VarWChar(8)
  "DesignerNum2" NVARCHAR(10),                               -- VarWChar(10)
  "DesignerOfficeName" NVARCHAR(30),                         -- VarWChar(30)
  "DesignerMail" NVARCHAR(8),                                -- VarWChar(8)
  "DesignerAddress1" NVARCHAR(8),                            -- VarWChar(8)
  "DesignerAddress2" NVARCHAR(100),                          -- VarWChar(100)
  "DesignerTel" NVARCHAR(15),                                -- VarWChar(15)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "SiteAreaUse" NVARCHAR(12),                                -- VarWChar(12)
  "OtherAddress" NVARCHAR(40),                               -- VarWChar(40)
  "StructureClass" NVARCHAR(10),                             -- VarWChar(10)
  "StructureName" NVARCHAR(44),                              -- VarWChar(44)
  "StructureHeight" DOUBLE,                                  -- Double
  "StructureConst1" SMALLINT,                                -- SmallInt (Int16)
  "StructureConst2" NVARCHAR(20),                            -- VarWChar(20)
  "StructureArea1" DOUBLE,                                   -- Double
  "StructureArea2" DOUBLE,                                   -- Double
  "StructureNum1" SMALLINT,                                  -- SmallInt (Int16)
  "StructureNum2" SMALLINT,                                  -- SmallInt (Int16)
  "StructureOther" NVARCHAR(60),                             -- VarWChar(60)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table77_HousingID" ON "Table77" ("HousingID");

-- Table81: 8 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB2, 002/AppliForm18, 002/PrintForm18
CREATE TABLE IF NOT EXISTS "Table81" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "Director" NVARCHAR(20),                                   -- VarWChar(20)
  "PassesYear" NVARCHAR(2),                                  -- VarWChar(2)
  "PassesMonth" NVARCHAR(2),                                 -- VarWChar(2)
  "PassesDay" NVARCHAR(2),                                   -- VarWChar(2)
  "NotificationName" NVARCHAR(64),                           -- VarWChar(64)
  "NotificationName2" NVARCHAR(64)                           -- VarWChar(64)
);
CREATE INDEX IF NOT EXISTS "IX_Table81_HousingID" ON "Table81" ("HousingID");

-- Table82: 72 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB2, 002/AppliForm18, 002/PrintForm18
CREATE TABLE IF NOT EXISTS "Table82" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer; typed DS Integer, AutoIncrement, unique
  "HousingID" INT,                                           -- Integer (Int32)
  "OwnerKana" NVARCHAR(100),                                 -- sizes disagree: 64,100
  "OwnerName" NVARCHAR(64),                                  -- sizes disagree: 20,64
  "OwnerMail" NVARCHAR(8),                                   -- VarWChar(8)
  "OwnerAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "OwnerAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "OwnerTel" NVARCHAR(15),                                   -- VarWChar(15)
  "RepreQuolification" NVARCHAR(4),                          -- VarWChar(4)
  "RepreRegist1" NVARCHAR(12),                               -- VarWChar(12)
  "RepreNum1" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreName" NVARCHAR(20),                                  -- VarWChar(20)
  "RepreOffice" NVARCHAR(4),                                 -- VarWChar(4)
  "RepreRegist2" NVARCHAR(8),                                -- VarWChar(8)
  "RepreNum2" NVARCHAR(10),                                  -- VarWChar(10)
  "RepreOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "RepreMail" NVARCHAR(8),                                   -- VarWChar(8)
  "RepreAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "RepreAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "RepreTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Designer1Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer1Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer1Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer1Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer1Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer1Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer1OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer1Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer1Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer1Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer1Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer1Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer2Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer2Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer2Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer2Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer2Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer2Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer2OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer2Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer2Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer2Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer2Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer2Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer3Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer3Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer3Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer3Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer3Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer3Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer3OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer3Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer3Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer3Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer3Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer3Books" NVARCHAR(80),                             -- VarWChar(80)
  "Designer4Quolification" NVARCHAR(4),                      -- VarWChar(4)
  "Designer4Regist1" NVARCHAR(12),                           -- VarWChar(12)
  "Designer4Num1" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4Name" NVARCHAR(20),                              -- VarWChar(20)
  "Designer4Office" NVARCHAR(4),                             -- VarWChar(4)
  "Designer4Regist2" NVARCHAR(8),                            -- VarWChar(8)
  "Designer4Num2" NVARCHAR(10),                              -- VarWChar(10)
  "Designer4OfficeName" NVARCHAR(30),                        -- VarWChar(30)
  "Designer4Mail" NVARCHAR(8),                               -- VarWChar(8)
  "Designer4Address1" NVARCHAR(8),                           -- VarWChar(8)
  "Designer4Address2" NVARCHAR(100),                         -- VarWChar(100)
  "Designer4Tel" NVARCHAR(15),                               -- VarWChar(15)
  "Designer4Books" NVARCHAR(80)                              -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table82_HousingID" ON "Table82" ("HousingID");

-- Table82-1: 63 columns; sources: CODE-REFSx1, DELETE-WHEREx3, INSERTx3, MAPx3, SELECTx3, TYPED-DSx1, UPDATEx3, UPDATE-WHEREx3
--   filled by: 001/DeleteDB2, 002/AppliForm18, 002/PrintForm18
CREATE TABLE IF NOT EXISTS "Table82-1" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Super1Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super1Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super1Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super1Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super1Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super1Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super1OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super1Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super1Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super1Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super1Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super1Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super2Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super2Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super2Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super2Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super2Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super2Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super2OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super2Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super2Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super2Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super2Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super2Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super3Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super3Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super3Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super3Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super3Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super3Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super3OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super3Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super3Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super3Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super3Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super3Books" NVARCHAR(80),                                -- VarWChar(80)
  "Super4Quolification" NVARCHAR(4),                         -- VarWChar(4)
  "Super4Regist1" NVARCHAR(12),                              -- VarWChar(12)
  "Super4Num1" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4Name" NVARCHAR(20),                                 -- VarWChar(20)
  "Super4Office" NVARCHAR(4),                                -- VarWChar(4)
  "Super4Regist2" NVARCHAR(8),                               -- VarWChar(8)
  "Super4Num2" NVARCHAR(10),                                 -- VarWChar(10)
  "Super4OfficeName" NVARCHAR(30),                           -- VarWChar(30)
  "Super4Mail" NVARCHAR(8),                                  -- VarWChar(8)
  "Super4Address1" NVARCHAR(8),                              -- VarWChar(8)
  "Super4Address2" NVARCHAR(100),                            -- VarWChar(100)
  "Super4Tel" NVARCHAR(15),                                  -- VarWChar(15)
  "Super4Books" NVARCHAR(80),                                -- VarWChar(80)
  "ConstName" NVARCHAR(20),                                  -- VarWChar(20)
  "ConstRegist" NVARCHAR(12),                                -- VarWChar(12)
  "ConstNum" NVARCHAR(10),                                   -- VarWChar(10)
  "ConstOfficeName" NVARCHAR(30),                            -- VarWChar(30)
  "ConstMail" NVARCHAR(8),                                   -- VarWChar(8)
  "ConstAddress1" NVARCHAR(8),                               -- VarWChar(8)
  "ConstAddress2" NVARCHAR(100),                             -- VarWChar(100)
  "ConstTel" NVARCHAR(15),                                   -- VarWChar(15)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table82-1_HousingID" ON "Table82-1" ("HousingID");

-- Table83: 28 columns; sources: CODE-REFSx1, DELETE-WHEREx2, INSERTx2, MAPx2, SELECTx2, TYPED-DSx1, UPDATEx2, UPDATE-WHEREx2
--   filled by: 001/DeleteDB2, 002/AppliForm18, 002/PrintForm18
CREATE TABLE IF NOT EXISTS "Table83" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber; WHERE (ID = ?) with OleDbType.Integer
  "HousingID" INT,                                           -- Integer (Int32)
  "Address0101" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0102" NVARCHAR(100),                               -- VarWChar(100)
  "Address0201" NVARCHAR(8),                                 -- VarWChar(8)
  "Address0202" NVARCHAR(100),                               -- VarWChar(100)
  "SiteAreaUse" NVARCHAR(12),                                -- VarWChar(12)
  "BuildingNumber" NVARCHAR(2),                              -- VarWChar(2)
  "BuildingUse" NVARCHAR(20),                                -- VarWChar(20)
  "BuildingStructure1" NVARCHAR(26),                         -- VarWChar(26)
  "BuildingStructure2" NVARCHAR(26),                         -- VarWChar(26)
  "BuildingLayer1" SMALLINT,                                 -- SmallInt (Int16)
  "BuildingLayer2" SMALLINT,                                 -- SmallInt (Int16)
  "BuildingFloorArea" DOUBLE,                                -- param types disagree: Doublex10, Singlex2
  "BondNumber" NVARCHAR(18),                                 -- VarWChar(18)
  "BondDateYear" NVARCHAR(2),                                -- VarWChar(2)
  "BondDateMonth" NVARCHAR(2),                               -- VarWChar(2)
  "BondDateDay" NVARCHAR(2),                                 -- VarWChar(2)
  "BonderName" NVARCHAR(20),                                 -- VarWChar(20)
  "StartDateYear" NVARCHAR(2),                               -- VarWChar(2)
  "StartDateMonth" NVARCHAR(2),                              -- VarWChar(2)
  "StartDateDay" NVARCHAR(2),                                -- VarWChar(2)
  "CompletDateYear" NVARCHAR(2),                             -- VarWChar(2)
  "CompletDateMonth" NVARCHAR(2),                            -- VarWChar(2)
  "CompletDateDay" NVARCHAR(2),                              -- VarWChar(2)
  "ChangeKind" NVARCHAR(30),                                 -- VarWChar(30)
  "ChangeOutline" NVARCHAR(80),                              -- VarWChar(80)
  "Note" NVARCHAR(80)                                        -- VarWChar(80)
);
CREATE INDEX IF NOT EXISTS "IX_Table83_HousingID" ON "Table83" ("HousingID");

-- Table90: 30 columns; sources: TYPED-DSx1
--   filled by: 002/AppliForm23
--   WARNING: no SELECT text anywhere in the sources; columns from TYPED-DS
CREATE TABLE IF NOT EXISTS "Table90" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,                    -- AutoNumber assumed; typed DS Integer only (no SQL parameter)
  "Number" NVARCHAR(255),                                    -- typed DS String only (no SQL parameter); length unknown
  "RepreName" NVARCHAR(255),                                 -- typed DS String only (no SQL parameter); length unknown
  "RepreQuolification" NVARCHAR(255),                        -- typed DS String only (no SQL parameter); length unknown
  "RepreRegist1" NVARCHAR(255),                              -- typed DS String only (no SQL parameter); length unknown
  "RepreNum1" NVARCHAR(255),                                 -- typed DS String only (no SQL parameter); length unknown
  "RepreOffice" NVARCHAR(255),                               -- typed DS String only (no SQL parameter); length unknown
  "RepreRegist2" NVARCHAR(255),                              -- typed DS String only (no SQL parameter); length unknown
  "RepreNum2" NVARCHAR(255),                                 -- typed DS String only (no SQL parameter); length unknown
  "RepreOfficeName" NVARCHAR(255),                           -- typed DS String only (no SQL parameter); length unknown
  "RepreMail" NVARCHAR(255),                                 -- typed DS String only (no SQL parameter); length unknown
  "RepreAddress1" NVARCHAR(255),                             -- typed DS String only (no SQL parameter); length unknown
  "RepreAddress2" NVARCHAR(255),                             -- typed DS String only (no SQL parameter); length unknown
  "RepreTel" NVARCHAR(255),                                  -- typed DS String only (no SQL parameter); length unknown
  "Address0101" NVARCHAR(255),                               -- typed DS String only (no SQL parameter); length unknown
  "Address0102" NVARCHAR(255),                               -- typed DS String only (no SQL parameter); length unknown
  "Consignment1" SMALLINT,                                   -- typed DS Short only (no SQL parameter)
  "Consignment2" SMALLINT,                                   -- typed DS Short only (no SQL parameter)
  "Consignment3" SMALLINT,                                   -- typed DS Short only (no SQL parameter)
  "Consignment4" SMALLINT,                                   -- typed DS Short only (no SQL parameter)
  "Consignment5" SMALLINT,                                   -- typed DS Short only (no SQL parameter)
  "Consignment6" SMALLINT,                                   -- typed DS Short only (no SQL parameter)
  "Consignment7" SMALLINT,                                   -- typed DS Short only (no SQL parameter)
  "CreateYear" NVARCHAR(255),                                -- typed DS String only (no SQL parameter); length unknown
  "CreateMonth" NVARCHAR(255),                               -- typed DS String only (no SQL parameter); length unknown
  "CreateDay" NVARCHAR(255),                                 -- typed DS String only (no SQL parameter); length unknown
  "ConsignmentAddress1" NVARCHAR(255),                       -- typed DS String only (no SQL parameter); length unknown
  "ConsignmentAddress2" NVARCHAR(255),                       -- typed DS String only (no SQL parameter); length unknown
  "ConsignmentName" NVARCHAR(255),                           -- typed DS String only (no SQL parameter); length unknown
  "PrintFlag" SMALLINT                                       -- typed DS Short only (no SQL parameter)
);

