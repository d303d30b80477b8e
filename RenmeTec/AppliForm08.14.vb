Partial Public Class AppliForm08
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand18
        '
        Me.OleDbInsertCommand18.CommandText = "INSERT INTO [Table42-2] (HousingID, Item, Equip2Name, Equip2OfficeName, Equip2Mail" & _
            ", Equip2Address1, Equip2Address2, Equip2Tel, Equip2Num, Equip2Books, Equip3Name," & _
            " Equip3OfficeName, Equip3Mail, Equip3Address1, Equip3Address2, Equip3Tel, Equip3" & _
            "Num, Equip3Books, Equip4Name, Equip4OfficeName, Equip4Mail, Equip4Address1, Equi" & _
            "p4Address2, Equip4Tel, Equip4Num, Equip4Books, ConstName, ConstRegist, ConstNum," & _
            " ConstOfficeName, ConstMail, ConstAddress1, ConstAddress2, ConstTel, [Note]) VALU" & _
            "ES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand18.Connection = Me.ocnShinseikun
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Name"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip2OfficeName"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Mail"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Address1"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip2Address2"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip2Tel"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Num"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip2Books"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Name"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip3OfficeName"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Mail"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Address1"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip3Address2"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip3Tel"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Num"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip3Books"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Name"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip4OfficeName"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Mail"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Address1"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip4Address2"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip4Tel"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Num"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip4Books"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        '
        'OleDbSelectCommand18
        '
        Me.OleDbSelectCommand18.CommandText = "SELECT ID, HousingID, Item, Equip2Name, Equip2OfficeName, Equip2Mail, Equip2Addre" & _
            "ss1, Equip2Address2, Equip2Tel, Equip2Num, Equip2Books, Equip3Name, Equip3Office" & _
            "Name, Equip3Mail, Equip3Address1, Equip3Address2, Equip3Tel, Equip3Num, Equip3Bo" & _
            "oks, Equip4Name, Equip4OfficeName, Equip4Mail, Equip4Address1, Equip4Address2, E" & _
            "quip4Tel, Equip4Num, Equip4Books, ConstName, ConstRegist, ConstNum, ConstOfficeNa" & _
            "me, ConstMail, ConstAddress1, ConstAddress2, ConstTel, [Note] FROM [Table42-2] OR" & _
            "DER BY HousingID, Item"
        Me.OleDbSelectCommand18.Connection = Me.ocnShinseikun
        '
        'OleDbUpdateCommand18
        '
        Me.OleDbUpdateCommand18.CommandText = "UPDATE [Table42-2] SET HousingID = ?, Item = ?, Equip2Name = ?, Equip2OfficeName " & _
            "= ?, Equip2Mail = ?, Equip2Address1 = ?, Equip2Address2 = ?, Equip2Tel = ?, Equi" & _
            "p2Num = ?, Equip2Books = ?, Equip3Name = ?, Equip3OfficeName = ?, Equip3Mail = ?" & _
            ", Equip3Address1 = ?, Equip3Address2 = ?, Equip3Tel = ?, Equip3Num = ?, Equip3Bo" & _
            "oks = ?, Equip4Name = ?, Equip4OfficeName = ?, Equip4Mail = ?, Equip4Address1 = ?" & _
            ", Equip4Address2 = ?, Equip4Tel = ?, Equip4Num = ?, Equip4Books = ?, ConstName =" & _
            " ?, ConstRegist = ?, ConstNum = ?, ConstOfficeName = ?, ConstMail = ?, ConstAddre" & _
            "ss1 = ?, ConstAddress2 = ?, ConstTel = ?, [Note] = ? WHERE (ID = ?) AND (ConstAdd" & _
            "ress1 = ? OR ? IS NULL AND ConstAddress1 IS NULL) AND (ConstAddress2 = ? OR ? IS" & _
            " NULL AND ConstAddress2 IS NULL) AND (ConstMail = ? OR ? IS NULL AND ConstMail I" & _
            "S NULL) AND (ConstName = ? OR ? IS NULL AND ConstName IS NULL) AND (ConstNum = ?" & _
            " OR ? IS NULL AND ConstNum IS NULL) AND (ConstOfficeName = ? OR ? IS NULL AND Co" & _
            "nstOfficeName IS NULL) AND (ConstRegist = ? OR ? IS NULL AND ConstRegist IS NULL" & _
            ") AND (ConstTel = ? OR ? IS NULL AND ConstTel IS NULL) AND (Equip2Address1 = ? O" & _
            "R ? IS NULL AND Equip2Address1 IS NULL) AND (Equip2Address2 = ? OR ? IS NULL AND" & _
            " Equip2Address2 IS NULL) AND (Equip2Books = ? OR ? IS NULL AND Equip2Books IS NU" & _
            "LL) AND (Equip2Mail = ? OR ? IS NULL AND Equip2Mail IS NULL) AND (Equip2Name = ?" & _
            " OR ? IS NULL AND Equip2Name IS NULL) AND (Equip2Num = ? OR ? IS NULL AND Equip2" & _
            "Num IS NULL) AND (Equip2OfficeName = ? OR ? IS NULL AND Equip2OfficeName IS NULL" & _
            ") AND (Equip2Tel = ? OR ? IS NULL AND Equip2Tel IS NULL) AND (Equip3Address1 = ?" & _
            " OR ? IS NULL AND Equip3Address1 IS NULL) AND (Equip3Address2 = ? OR ? IS NULL A" & _
            "ND Equip3Address2 IS NULL) AND (Equip3Books = ? OR ? IS NULL AND Equip3Books IS " & _
            "NULL) AND (Equip3Mail = ? OR ? IS NULL AND Equip3Mail IS NULL) AND (Equip3Name =" & _
            " ? OR ? IS NULL AND Equip3Name IS NULL) AND (Equip3Num = ? OR ? IS NULL AND Equi" & _
            "p3Num IS NULL) AND (Equip3OfficeName = ? OR ? IS NULL AND Equip3OfficeName IS NU" & _
            "LL) AND (Equip3Tel = ? OR ? IS NULL AND Equip3Tel IS NULL) AND (Equip4Address1 = " & _
            "? OR ? IS NULL AND Equip4Address1 IS NULL) AND (Equip4Address2 = ? OR ? IS NULL " & _
            "AND Equip4Address2 IS NULL) AND (Equip4Books = ? OR ? IS NULL AND Equip4Books IS" & _
            " NULL) AND (Equip4Mail = ? OR ? IS NULL AND Equip4Mail IS NULL) AND (Equip4Name " & _
            "= ? OR ? IS NULL AND Equip4Name IS NULL) AND (Equip4Num = ? OR ? IS NULL AND Equ" & _
            "ip4Num IS NULL) AND (Equip4OfficeName = ? OR ? IS NULL AND Equip4OfficeName IS N" & _
            "ULL) AND (Equip4Tel = ? OR ? IS NULL AND Equip4Tel IS NULL) AND (HousingID = ? O" & _
            "R ? IS NULL AND HousingID IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) A" & _
            "ND ([Note] = ? OR ? IS NULL AND [Note] IS NULL)"
        Me.OleDbUpdateCommand18.Connection = Me.ocnShinseikun
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("HousingID", System.Data.OleDb.OleDbType.[Integer], 0, "HousingID"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Item", System.Data.OleDb.OleDbType.SmallInt, 0, "Item"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Name"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip2OfficeName"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Mail"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip2Address1"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip2Address2"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip2Tel"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip2Num"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip2Books"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Name"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip3OfficeName"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Mail"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip3Address1"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip3Address2"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip3Tel"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip3Num"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip3Books"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Name"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "Equip4OfficeName"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Mail"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Equip4Address1"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, "Equip4Address2"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Equip4Tel"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Equip4Num"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, "Equip4Books"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, "ConstName"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, "ConstRegist"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, "ConstNum"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "ConstOfficeName"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstMail"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, "ConstAddress1"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, "ConstAddress2"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, "ConstTel"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Note", System.Data.OleDb.OleDbType.VarWChar, 80, "Note"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstAddress21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstAddress2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstMail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstMail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstName1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstOfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstOfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstRegist1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstRegist", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ConstTel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ConstTel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip2Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip2Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip3Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip3Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address2", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Address21", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Books1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Equip4Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Equip4Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_HousingID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HousingID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Item1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Item", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Note1", System.Data.OleDb.OleDbType.VarWChar, 80, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Note", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaShinseikun43
        '
        Me.odaShinseikun43.DeleteCommand = Me.OleDbDeleteCommand19
        Me.odaShinseikun43.InsertCommand = Me.OleDbInsertCommand19
        Me.odaShinseikun43.SelectCommand = Me.OleDbSelectCommand19
        Me.odaShinseikun43.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table43", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("HousingID", "HousingID"), New System.Data.Common.DataColumnMapping("Item", "Item"), New System.Data.Common.DataColumnMapping("Address0101", "Address0101"), New System.Data.Common.DataColumnMapping("Address0102", "Address0102"), New System.Data.Common.DataColumnMapping("Address0201", "Address0201"), New System.Data.Common.DataColumnMapping("Address0202", "Address0202"), New System.Data.Common.DataColumnMapping("CheckExistenceNum1", "CheckExistenceNum1"), New System.Data.Common.DataColumnMapping("ConstClass", "ConstClass"), New System.Data.Common.DataColumnMapping("CheckExistenceNum2", "CheckExistenceNum2"), New System.Data.Common.DataColumnMapping("BondNumber", "BondNumber"), New System.Data.Common.DataColumnMapping("BondDateYear", "BondDateYear"), New System.Data.Common.DataColumnMapping("BondDateMonth", "BondDateMonth"), New System.Data.Common.DataColumnMapping("BondDateDay", "BondDateDay"), New System.Data.Common.DataColumnMapping("BonderName", "BonderName"), New System.Data.Common.DataColumnMapping("StartDateYear", "StartDateYear"), New System.Data.Common.DataColumnMapping("StartDateMonth", "StartDateMonth"), New System.Data.Common.DataColumnMapping("StartDateDay", "StartDateDay"), New System.Data.Common.DataColumnMapping("CompletDateYear", "CompletDateYear"), New System.Data.Common.DataColumnMapping("CompletDateMonth", "CompletDateMonth"), New System.Data.Common.DataColumnMapping("CompletDateDay", "CompletDateDay"), New System.Data.Common.DataColumnMapping("FloorArea", "FloorArea"), New System.Data.Common.DataColumnMapping("Inspec01Num1", "Inspec01Num1"), New System.Data.Common.DataColumnMapping("Inspec01Num2", "Inspec01Num2"), New System.Data.Common.DataColumnMapping("Inspec01Name1", "Inspec01Name1"), New System.Data.Common.DataColumnMapping("Inspec01Name2", "Inspec01Name2"), New System.Data.Common.DataColumnMapping("Inspec01Bonder1", "Inspec01Bonder1"), New System.Data.Common.DataColumnMapping("Inspec01Bonder2", "Inspec01Bonder2"), New System.Data.Common.DataColumnMapping("Inspec01BondNum1", "Inspec01BondNum1"), New System.Data.Common.DataColumnMapping("Inspec01BondNum2", "Inspec01BondNum2"), New System.Data.Common.DataColumnMapping("Inspec01Year1", "Inspec01Year1"), New System.Data.Common.DataColumnMapping("Inspec01Month1", "Inspec01Month1"), New System.Data.Common.DataColumnMapping("Inspec01Day1", "Inspec01Day1"), New System.Data.Common.DataColumnMapping("Inspec01Year2", "Inspec01Year2"), New System.Data.Common.DataColumnMapping("Inspec01Month2", "Inspec01Month2"), New System.Data.Common.DataColumnMapping("Inspec01Day2", "Inspec01Day2"), New System.Data.Common.DataColumnMapping("ChangeKind", "ChangeKind"), New System.Data.Common.DataColumnMapping("ChangeOutline", "ChangeOutline"), New System.Data.Common.DataColumnMapping("Note", "Note")})})
        Me.odaShinseikun43.UpdateCommand = Me.OleDbUpdateCommand19
        '
        'OleDbDeleteCommand19
        '
        Me.OleDbDeleteCommand19.CommandText = "DELETE FROM Table43 WHERE (ID = ?) AND (Address0101 = ? OR ? IS NULL AND Address" & _
            "0101 IS NULL) AND (Address0102 = ? OR ? IS NULL AND Address0102 IS NULL) AND (Ad" & _
            "dress0201 = ? OR ? IS NULL AND Address0201 IS NULL) AND (Address0202 = ? OR ? IS" & _
            " NULL AND Address0202 IS NULL) AND (BondDateDay = ? OR ? IS NULL AND BondDateDay" & _
            " IS NULL) AND (BondDateMonth = ? OR ? IS NULL AND BondDateMonth IS NULL) AND (Bo" & _
            "ndDateYear = ? OR ? IS NULL AND BondDateYear IS NULL) AND (BondNumber = ? OR ? I" & _
            "S NULL AND BondNumber IS NULL) AND (BonderName = ? OR ? IS NULL AND BonderName I" & _
            "S NULL) AND (ChangeKind = ? OR ? IS NULL AND ChangeKind IS NULL) AND (ChangeOutl" & _
            "ine = ? OR ? IS NULL AND ChangeOutline IS NULL) AND (CheckExistenceNum1 = ? OR ?" & _
            " IS NULL AND CheckExistenceNum1 IS NULL) AND (CheckExistenceNum2 = ? OR ? IS NUL" & _
            "L AND CheckExistenceNum2 IS NULL) AND (CompletDateDay = ? OR ? IS NULL AND Compl" & _
            "etDateDay IS NULL) AND (CompletDateMonth = ? OR ? IS NULL AND CompletDateMonth I" & _
            "S NULL) AND (CompletDateYear = ? OR ? IS NULL AND CompletDateYear IS NULL) AND (" & _
            "ConstClass = ? OR ? IS NULL AND ConstClass IS NULL) AND (FloorArea = ? OR ? IS N" & _
            "ULL AND FloorArea IS NULL) AND (HousingID = ? OR ? IS NULL AND HousingID IS NULL" & _
            ") AND (Inspec01BondNum1 = ? OR ? IS NULL AND Inspec01BondNum1 IS NULL) AND (Insp" & _
            "ec01BondNum2 = ? OR ? IS NULL AND Inspec01BondNum2 IS NULL) AND (Inspec01Bonder1" & _
            " = ? OR ? IS NULL AND Inspec01Bonder1 IS NULL) AND (Inspec01Bonder2 = ? OR ? IS " & _
            "NULL AND Inspec01Bonder2 IS NULL) AND (Inspec01Day1 = ? OR ? IS NULL AND Inspec0" & _
            "1Day1 IS NULL) AND (Inspec01Day2 = ? OR ? IS NULL AND Inspec01Day2 IS NULL) AND " & _
            "(Inspec01Month1 = ? OR ? IS NULL AND Inspec01Month1 IS NULL) AND (Inspec01Month2" & _
            " = ? OR ? IS NULL AND Inspec01Month2 IS NULL) AND (Inspec01Name1 = ? OR ? IS NUL" & _
            "L AND Inspec01Name1 IS NULL) AND (Inspec01Name2 = ? OR ? IS NULL AND Inspec01Nam" & _
            "e2 IS NULL) AND (Inspec01Num1 = ? OR ? IS NULL AND Inspec01Num1 IS NULL) AND (Ins" & _
            "pec01Num2 = ? OR ? IS NULL AND Inspec01Num2 IS NULL) AND (Inspec01Year1 = ? OR ?" & _
            " IS NULL AND Inspec01Year1 IS NULL) AND (Inspec01Year2 = ? OR ? IS NULL AND Inspe" & _
            "c01Year2 IS NULL) AND (Item = ? OR ? IS NULL AND Item IS NULL) AND ([Note] = ? OR" & _
            " ? IS NULL AND [Note] IS NULL) AND (StartDateDay = ? OR ? IS NULL AND StartDateDa" & _
            "y IS NULL) AND (StartDateMonth = ? OR ? IS NULL AND StartDateMonth IS NULL) AND (" & _
            "StartDateYear = ? OR ? IS NULL AND StartDateYear IS NULL)"
        Me.OleDbDeleteCommand19.Connection = Me.ocnShinseikun
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0101", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0101", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0102", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address01021", System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0102", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address0201", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address02011", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address0201", System.Data.DataRowVersion.Original, Nothing))
    End Sub
End Class
