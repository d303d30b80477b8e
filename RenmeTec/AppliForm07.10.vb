Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.text

Partial Public Class AppliForm07
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'OleDbDeleteCommand19
        '
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand19
        '
        Me.OleDbInsertCommand19.CommandText = "INSERT INTO [Table32-2] (HousingID, Item, Equip2Name, Equip2OfficeName, " & _
        "Equip2Mail, Equip2Address1, Equip2Address2, Equip2Tel, Equip2Num, Equip2Books, " & _
        "Equip3Name, Equip3OfficeName, Equip3Mail, Equip3Address1, Equip3Address2, " & _
        "Equip3Tel, Equip3Num, Equip3Books, Equip4Name, Equip4OfficeName, Equip4Mail, " & _
        "Equip4Address1, Equip4Address2, Equip4Tel, Equip4Num, Equip4Books, ConstName, " & _
        "ConstRegist, ConstNum, ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, " & _
        "ConstTel, [Note]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand19.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Name", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip2Name"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2OfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, "Equip2OfficeName"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Mail", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip2Mail"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address1", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip2Address1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address2", System.Data.OleDb.OleDbType.LongVarWChar, 100, "Equip2Address2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Tel", System.Data.OleDb.OleDbType.LongVarWChar, 15, "Equip2Tel"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Num", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip2Num"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Books", System.Data.OleDb.OleDbType.LongVarWChar, 80, "Equip2Books"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Name", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip3Name"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3OfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, "Equip3OfficeName"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Mail", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip3Mail"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address1", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip3Address1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address2", System.Data.OleDb.OleDbType.LongVarWChar, 100, "Equip3Address2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Tel", System.Data.OleDb.OleDbType.LongVarWChar, 15, "Equip3Tel"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Num", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip3Num"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Books", System.Data.OleDb.OleDbType.LongVarWChar, 80, "Equip3Books"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Name", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip4Name"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4OfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, "Equip4OfficeName"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Mail", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip4Mail"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address1", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip4Address1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address2", System.Data.OleDb.OleDbType.LongVarWChar, 100, "Equip4Address2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Tel", System.Data.OleDb.OleDbType.LongVarWChar, 15, "Equip4Tel"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Num", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip4Num"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Books", System.Data.OleDb.OleDbType.LongVarWChar, 80, "Equip4Books"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.LongVarWChar, 20, "ConstName"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.LongVarWChar, 12, "ConstRegist"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.LongVarWChar, 10, "ConstNum"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, "ConstOfficeName"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.LongVarWChar, 8, "ConstMail"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.LongVarWChar, 8, "ConstAddress1"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.LongVarWChar, 100, "ConstAddress2"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.LongVarWChar, 15, "ConstTel"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.LongVarWChar, 80, "Note"))
        '
        'OleDbSelectCommand19
        '
        Me.OleDbSelectCommand19.CommandText = "SELECT ID, HousingID, Item, Equip2Name, Equip2OfficeName, Equip2Mail, " & _
        "Equip2Address1, Equip2Address2, Equip2Tel, Equip2Num, Equip2Books, Equip3Name, " & _
        "Equip3OfficeName, Equip3Mail, Equip3Address1, Equip3Address2, Equip3Tel, " & _
        "Equip3Num, Equip3Books, Equip4Name, Equip4OfficeName, Equip4Mail, Equip4Address1, " & _
        "Equip4Address2, Equip4Tel, Equip4Num, Equip4Books, ConstName, ConstRegist, " & _
        "ConstNum, ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTel, " & _
        "[Note] FROM [Table32-2] ORDER BY HousingID, Item"
        Me.OleDbSelectCommand19.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand19
        '
        Me.OleDbUpdateCommand19.CommandText = "UPDATE [Table32-2] SET HousingID = ?, Item = ?, Equip2Name = ?, Equip2OfficeName = ?, " & _
        "Equip2Mail = ?, Equip2Address1 = ?, Equip2Address2 = ?, Equip2Tel = ?, Equip2Num = ?, " & _
        "Equip2Books = ?, Equip3Name = ?, Equip3OfficeName = ?, Equip3Mail = ?, " & _
        "Equip3Address1 = ?, Equip3Address2 = ?, Equip3Tel = ?, Equip3Num = ?, Equip3Books = ?, " & _
        "Equip4Name = ?, Equip4OfficeName = ?, Equip4Mail = ?, Equip4Address1 = ?, " & _
        "Equip4Address2 = ?, Equip4Tel = ?, Equip4Num = ?, Equip4Books = ?, ConstName = ?, " & _
        "ConstRegist = ?, ConstNum = ?, ConstOfficeName = ?, ConstMail = ?, ConstAddress1 = ?, " & _
        "ConstAddress2 = ?, ConstTel = ?, [Note] = ? WHERE (ID = ?) " & _
        "AND (ConstAddress1 = ? OR ? IS NULL AND ConstAddress1 IS NULL) " & _
        "AND (ConstAddress2 = ? OR ? IS NULL AND ConstAddress2 IS NULL) " & _
        "AND (ConstMail = ? OR ? IS NULL AND ConstMail IS NULL) " & _
        "AND (ConstName = ? OR ? IS NULL AND ConstName IS NULL) " & _
        "AND (ConstNum = ? OR ? IS NULL AND ConstNum IS NULL) " & _
        "AND (ConstOfficeName = ? OR ? IS NULL AND ConstOfficeName IS NULL) " & _
        "AND (ConstRegist = ? OR ? IS NULL AND ConstRegist IS NULL) " & _
        "AND (ConstTel = ? OR ? IS NULL AND ConstTel IS NULL) " & _
        "AND (Equip2Address1 = ? OR ? IS NULL AND Equip2Address1 IS NULL) " & _
        "AND (Equip2Address2 = ? OR ? IS NULL AND Equip2Address2 IS NULL) " & _
        "AND (Equip2Books = ? OR ? IS NULL AND Equip2Books IS NULL) " & _
        "AND (Equip2Mail = ? OR ? IS NULL AND Equip2Mail IS NULL) " & _
        "AND (Equip2Name = ? OR ? IS NULL AND Equip2Name IS NULL) " & _
        "AND (Equip2Num = ? OR ? IS NULL AND Equip2Num IS NULL) " & _
        "AND (Equip2OfficeName = ? OR ? IS NULL AND Equip2OfficeName IS NULL) " & _
        "AND (Equip2Tel = ? OR ? IS NULL AND Equip2Tel IS NULL) " & _
        "AND (Equip3Address1 = ? OR ? IS NULL AND Equip3Address1 IS NULL) " & _
        "AND (Equip3Address2 = ? OR ? IS NULL AND Equip3Address2 IS NULL) " & _
        "AND (Equip3Books = ? OR ? IS NULL AND Equip3Books IS NULL) " & _
        "AND (Equip3Mail = ? OR ? IS NULL AND Equip3Mail IS NULL) " & _
        "AND (Equip3Name = ? OR ? IS NULL AND Equip3Name IS NULL) " & _
        "AND (Equip3Num = ? OR ? IS NULL AND Equip3Num IS NULL) " & _
        "AND (Equip3OfficeName = ? OR ? IS NULL AND Equip3OfficeName IS NULL) " & _
        "AND (Equip3Tel = ? OR ? IS NULL AND Equip3Tel IS NULL) " & _
        "AND (Equip4Address1 = ? OR ? IS NULL AND Equip4Address1 IS NULL) " & _
        "AND (Equip4Address2 = ? OR ? IS NULL AND Equip4Address2 IS NULL) " & _
        "AND (Equip4Books = ? OR ? IS NULL AND Equip4Books IS NULL) " & _
        "AND (Equip4Mail = ? OR ? IS NULL AND Equip4Mail IS NULL) " & _
        "AND (Equip4Name = ? OR ? IS NULL AND Equip4Name IS NULL) " & _
        "AND (Equip4Num = ? OR ? IS NULL AND Equip4Num IS NULL) " & _
        "AND (Equip4OfficeName = ? OR ? IS NULL AND Equip4OfficeName IS NULL) " & _
        "AND (Equip4Tel = ? OR ? IS NULL AND Equip4Tel IS NULL) " & _
        "AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) " & _
        "AND (Item = ? OR ? IS NULL AND Item IS NULL) " & _
        "AND ([Note] = ? OR ? IS NULL AND [Note] IS NULL)"
        Me.OleDbUpdateCommand19.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Name", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip2Name"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2OfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, "Equip2OfficeName"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Mail", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip2Mail"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address1", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip2Address1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address2", System.Data.OleDb.OleDbType.LongVarWChar, 100, "Equip2Address2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Tel", System.Data.OleDb.OleDbType.LongVarWChar, 15, "Equip2Tel"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Num", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip2Num"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Books", System.Data.OleDb.OleDbType.LongVarWChar, 80, "Equip2Books"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Name", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip3Name"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3OfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, "Equip3OfficeName"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Mail", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip3Mail"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address1", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip3Address1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address2", System.Data.OleDb.OleDbType.LongVarWChar, 100, "Equip3Address2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Tel", System.Data.OleDb.OleDbType.LongVarWChar, 15, "Equip3Tel"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Num", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip3Num"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Books", System.Data.OleDb.OleDbType.LongVarWChar, 80, "Equip3Books"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Name", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip4Name"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4OfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, "Equip4OfficeName"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Mail", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip4Mail"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address1", System.Data.OleDb.OleDbType.LongVarWChar, 8, "Equip4Address1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address2", System.Data.OleDb.OleDbType.LongVarWChar, 100, "Equip4Address2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Tel", System.Data.OleDb.OleDbType.LongVarWChar, 15, "Equip4Tel"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Num", System.Data.OleDb.OleDbType.LongVarWChar, 20, "Equip4Num"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Books", System.Data.OleDb.OleDbType.LongVarWChar, 80, "Equip4Books"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.LongVarWChar, 20, "ConstName"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.LongVarWChar, 12, "ConstRegist"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.LongVarWChar, 10, "ConstNum"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, "ConstOfficeName"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.LongVarWChar, 8, "ConstMail"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.LongVarWChar, 8, "ConstAddress1"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.LongVarWChar, 100, "ConstAddress2"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.LongVarWChar, 15, "ConstTel"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.LongVarWChar, 80, "Note"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.LongVarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.LongVarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum", System.Data.OleDb.OleDbType.LongVarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum1", System.Data.OleDb.OleDbType.LongVarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.LongVarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist", System.Data.OleDb.OleDbType.LongVarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist1", System.Data.OleDb.OleDbType.LongVarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.LongVarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.LongVarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address1", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address11", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address2", System.Data.OleDb.OleDbType.LongVarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address21", System.Data.OleDb.OleDbType.LongVarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books1", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail1", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name1", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num1", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName1", System.Data.OleDb.OleDbType.LongVarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel", System.Data.OleDb.OleDbType.LongVarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel1", System.Data.OleDb.OleDbType.LongVarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address1", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address11", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address2", System.Data.OleDb.OleDbType.LongVarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address21", System.Data.OleDb.OleDbType.LongVarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books1", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail1", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name1", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num1", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName1", System.Data.OleDb.OleDbType.LongVarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel", System.Data.OleDb.OleDbType.LongVarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel1", System.Data.OleDb.OleDbType.LongVarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address1", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address11", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address2", System.Data.OleDb.OleDbType.LongVarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address21", System.Data.OleDb.OleDbType.LongVarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books1", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail1", System.Data.OleDb.OleDbType.LongVarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name1", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num1", System.Data.OleDb.OleDbType.LongVarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName", System.Data.OleDb.OleDbType.LongVarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName1", System.Data.OleDb.OleDbType.LongVarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel", System.Data.OleDb.OleDbType.LongVarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel1", System.Data.OleDb.OleDbType.LongVarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.LongVarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun34_1
        '
        Me.odaShinseikun34_1.DeleteCommand = Me.OleDbDeleteCommand13
        Me.odaShinseikun34_1.InsertCommand = Me.OleDbInsertCommand13
        Me.odaShinseikun34_1.SelectCommand = Me.OleDbSelectCommand13
        Me.odaShinseikun34_1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table34-1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Situation0401", "Situation0401"), New System.Data.Common.DataColumnMapping("Situation0402", "Situation0402"), New System.Data.Common.DataColumnMapping("Situation0403", "Situation0403"), New System.Data.Common.DataColumnMapping("Situation0404", "Situation0404"), New System.Data.Common.DataColumnMapping("Situation0405", "Situation0405"), New System.Data.Common.DataColumnMapping("Situation0406", "Situation0406"), New System.Data.Common.DataColumnMapping("Situation0501", "Situation0501"), New System.Data.Common.DataColumnMapping("Situation0502", "Situation0502"), New System.Data.Common.DataColumnMapping("Situation0503", "Situation0503"), New System.Data.Common.DataColumnMapping("Situation0504", "Situation0504"), New System.Data.Common.DataColumnMapping("Situation0505", "Situation0505"), New System.Data.Common.DataColumnMapping("Situation0506", "Situation0506"), New System.Data.Common.DataColumnMapping("Situation0601", "Situation0601"), New System.Data.Common.DataColumnMapping("Situation0602", "Situation0602"), New System.Data.Common.DataColumnMapping("Situation0603", "Situation0603"), New System.Data.Common.DataColumnMapping("Situation0604", "Situation0604"), New System.Data.Common.DataColumnMapping("Situation0605", "Situation0605"), New System.Data.Common.DataColumnMapping("Situation0606", "Situation0606")})})
        Me.odaShinseikun34_1.UpdateCommand = Me.OleDbUpdateCommand13
        '
        'OleDbDeleteCommand13
        '
        Me.OleDbDeleteCommand13.CommandText = "DELETE FROM [Table34-1] WHERE (ID = ?) " & _
        "AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) " & _
        "AND (Item = ? OR ? IS NULL AND Item IS NULL) " & _
        "AND (Situation0401 = ? OR ? IS NULL AND Situation0401 IS NULL) " & _
        "AND (Situation0402 = ? OR ? IS NULL AND Situation0402 IS NULL) " & _
        "AND (Situation0403 = ? OR ? IS NULL AND Situation0403 IS NULL) " & _
        "AND (Situation0404 = ? OR ? IS NULL AND Situation0404 IS NULL) " & _
        "AND (Situation0405 = ? OR ? IS NULL AND Situation0405 IS NULL) " & _
        "AND (Situation0406 = ? OR ? IS NULL AND Situation0406 IS NULL) " & _
        "AND (Situation0501 = ? OR ? IS NULL AND Situation0501 IS NULL) " & _
        "AND (Situation0502 = ? OR ? IS NULL AND Situation0502 IS NULL) " & _
        "AND (Situation0503 = ? OR ? IS NULL AND Situation0503 IS NULL) " & _
        "AND (Situation0504 = ? OR ? IS NULL AND Situation0504 IS NULL) " & _
        "AND (Situation0505 = ? OR ? IS NULL AND Situation0505 IS NULL) " & _
        "AND (Situation0506 = ? OR ? IS NULL AND Situation0506 IS NULL) " & _
        "AND (Situation0601 = ? OR ? IS NULL AND Situation0601 IS NULL) " & _
        "AND (Situation0602 = ? OR ? IS NULL AND Situation0602 IS NULL) " & _
        "AND (Situation0603 = ? OR ? IS NULL AND Situation0603 IS NULL) " & _
        "AND (Situation0604 = ? OR ? IS NULL AND Situation0604 IS NULL) " & _
        "AND (Situation0605 = ? OR ? IS NULL AND Situation0605 IS NULL) " & _
        "AND (Situation0606 = ? OR ? IS NULL AND Situation0606 IS NULL)"
        Me.OleDbDeleteCommand13.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0401", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04011", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0401", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0402", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04021", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0402", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0403", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04031", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0403", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0404", System.Data.OleDb.OleDbType.LongVarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04041", System.Data.OleDb.OleDbType.LongVarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0404", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0405", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04051", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0405", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0406", System.Data.OleDb.OleDbType.LongVarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0406", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation04061", System.Data.OleDb.OleDbType.LongVarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0406", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0501", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05011", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0501", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0502", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05021", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0502", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0503", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05031", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0503", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0504", System.Data.OleDb.OleDbType.LongVarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0504", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05041", System.Data.OleDb.OleDbType.LongVarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0504", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0505", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0505", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05051", System.Data.OleDb.OleDbType.LongVarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0505", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0506", System.Data.OleDb.OleDbType.LongVarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0506", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation05061", System.Data.OleDb.OleDbType.LongVarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0506", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0601", System.Data.OleDb.OleDbType.LongVarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0601", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06011", System.Data.OleDb.OleDbType.LongVarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0601", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0602", System.Data.OleDb.OleDbType.LongVarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0602", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06021", System.Data.OleDb.OleDbType.LongVarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0602", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0603", System.Data.OleDb.OleDbType.LongVarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0603", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06031", System.Data.OleDb.OleDbType.LongVarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0603", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0604", System.Data.OleDb.OleDbType.LongVarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0604", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06041", System.Data.OleDb.OleDbType.LongVarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0604", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0605", System.Data.OleDb.OleDbType.LongVarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0605", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06051", System.Data.OleDb.OleDbType.LongVarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0605", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation0606", System.Data.OleDb.OleDbType.LongVarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0606", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Situation06061", System.Data.OleDb.OleDbType.LongVarWChar, 84, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Situation0606", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand13
        '
        Me.OleDbInsertCommand13.CommandText = "INSERT INTO [Table34-1] (HousingID, Item, Situation0401, Situation0402, " & _
        "Situation0403, Situation0404, Situation0405, Situation0406, Situation0501, " & _
        "Situation0502, Situation0503, Situation0504, Situation0505, Situation0506, " & _
        "Situation0601, Situation0602, Situation0603, Situation0604, Situation0605, " & _
        "Situation0606) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand13.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0401", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0401"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0402", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0402"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0403", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0403"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0404", System.Data.OleDb.OleDbType.LongVarWChar, 60, "Situation0404"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0405", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0405"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0406", System.Data.OleDb.OleDbType.LongVarWChar, 60, "Situation0406"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0501", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0501"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0502", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0502"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0503", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0503"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0504", System.Data.OleDb.OleDbType.LongVarWChar, 60, "Situation0504"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0505", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0505"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0506", System.Data.OleDb.OleDbType.LongVarWChar, 60, "Situation0506"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0601", System.Data.OleDb.OleDbType.LongVarWChar, 70, "Situation0601"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0602", System.Data.OleDb.OleDbType.LongVarWChar, 70, "Situation0602"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0603", System.Data.OleDb.OleDbType.LongVarWChar, 70, "Situation0603"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0604", System.Data.OleDb.OleDbType.LongVarWChar, 84, "Situation0604"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0605", System.Data.OleDb.OleDbType.LongVarWChar, 70, "Situation0605"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0606", System.Data.OleDb.OleDbType.LongVarWChar, 84, "Situation0606"))
        '
        'OleDbSelectCommand13
        '
        Me.OleDbSelectCommand13.CommandText = "SELECT ID, HousingID, Item, Situation0401, Situation0402, Situation0403, " & _
        "Situation0404, Situation0405, Situation0406, Situation0501, Situation0502, " & _
        "Situation0503, Situation0504, Situation0505, Situation0506, Situation0601, " & _
        "Situation0602, Situation0603, Situation0604, Situation0605, Situation0606 " & _
        "FROM [Table34-1] ORDER BY HousingID, Item"
        Me.OleDbSelectCommand13.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand13
        '
        Me.OleDbUpdateCommand13.CommandText = "UPDATE [Table34-1] SET HousingID = ?, Item = ?, Situation0401 = ?, Situation0402 = ?, " & _
        "Situation0403 = ?, Situation0404 = ?, Situation0405 = ?, Situation0406 = ?, " & _
        "Situation0501 = ?, Situation0502 = ?, Situation0503 = ?, Situation0504 = ?, " & _
        "Situation0505 = ?, Situation0506 = ?, Situation0601 = ?, Situation0602 = ?, " & _
        "Situation0603 = ?, Situation0604 = ?, Situation0605 = ?, Situation0606 = ? WHERE (ID = ?) " & _
        "AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL) " & _
        "AND (Item = ? OR ? IS NULL AND Item IS NULL) " & _
        "AND (Situation0401 = ? OR ? IS NULL AND Situation0401 IS NULL) " & _
        "AND (Situation0402 = ? OR ? IS NULL AND Situation0402 IS NULL) " & _
        "AND (Situation0403 = ? OR ? IS NULL AND Situation0403 IS NULL) " & _
        "AND (Situation0404 = ? OR ? IS NULL AND Situation0404 IS NULL) " & _
        "AND (Situation0405 = ? OR ? IS NULL AND Situation0405 IS NULL) " & _
        "AND (Situation0406 = ? OR ? IS NULL AND Situation0406 IS NULL) " & _
        "AND (Situation0501 = ? OR ? IS NULL AND Situation0501 IS NULL) " & _
        "AND (Situation0502 = ? OR ? IS NULL AND Situation0502 IS NULL) " & _
        "AND (Situation0503 = ? OR ? IS NULL AND Situation0503 IS NULL) " & _
        "AND (Situation0504 = ? OR ? IS NULL AND Situation0504 IS NULL) " & _
        "AND (Situation0505 = ? OR ? IS NULL AND Situation0505 IS NULL) " & _
        "AND (Situation0506 = ? OR ? IS NULL AND Situation0506 IS NULL) " & _
        "AND (Situation0601 = ? OR ? IS NULL AND Situation0601 IS NULL) " & _
        "AND (Situation0602 = ? OR ? IS NULL AND Situation0602 IS NULL) " & _
        "AND (Situation0603 = ? OR ? IS NULL AND Situation0603 IS NULL) " & _
        "AND (Situation0604 = ? OR ? IS NULL AND Situation0604 IS NULL) " & _
        "AND (Situation0605 = ? OR ? IS NULL AND Situation0605 IS NULL) " & _
        "AND (Situation0606 = ? OR ? IS NULL AND Situation0606 IS NULL)"
        Me.OleDbUpdateCommand13.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0401", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0401"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0402", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0402"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0403", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0403"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0404", System.Data.OleDb.OleDbType.LongVarWChar, 60, "Situation0404"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0405", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0405"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0406", System.Data.OleDb.OleDbType.LongVarWChar, 60, "Situation0406"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0501", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0501"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0502", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0502"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0503", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0503"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0504", System.Data.OleDb.OleDbType.LongVarWChar, 60, "Situation0504"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0505", System.Data.OleDb.OleDbType.LongVarWChar, 50, "Situation0505"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Situation0506", System.Data.OleDb.OleDbType.LongVarWChar, 60, "Situation0506"))
    End Sub

End Class
