Partial Public Class AppliForm01
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AppliForm01))
        Dim tableMappings() As System.Data.Common.DataTableMapping
        Dim columnMappings() As System.Data.Common.DataColumnMapping
        Dim size As System.Drawing.Size
        Dim point As System.Drawing.Point
        Me.OleDbCommand7.CommandText = "SELECT ID, Qualification, RegistClass1, RegistNum1, Name, Office, RegistClass2, " & _
            "RegistNum2, OfficeName, Mail, Address1, Address2, Tel, Books FROM ShareTBL2 ORDE" & _
            "R BY Name"
        Me.OleDbCommand7.Connection = Me.ocnShinsei
        Me.OleDbCommand8.CommandText = "UPDATE ShareTBL2 SET Qualification = ?, RegistClass1 = ?, RegistNum1 = ?, Name = " & _
            "?, Office = ?, RegistClass2 = ?, RegistNum2 = ?, OfficeName = ?, Mail = ?, Addre" & _
            "ss1 = ?, Address2 = ?, Tel = ?, Books = ? WHERE (ID = ?) AND (Address1 = ? OR ?" & _
            " IS NULL AND Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NU" & _
            "LL) AND (Books = ? OR ? IS NULL AND Books IS NULL) AND (Mail = ? OR ? IS NULL AN" & _
            "D Mail IS NULL) AND (Name = ? OR ? IS NULL AND Name IS NULL) AND (Office = ? OR " & _
            "? IS NULL AND Office IS NULL) AND (OfficeName = ? OR ? IS NULL AND OfficeName IS" & _
            " NULL) AND (Qualification = ? OR ? IS NULL AND Qualification IS NULL) AND (Regis" & _
            "tClass1 = ? OR ? IS NULL AND RegistClass1 IS NULL) AND (RegistClass2 = ? OR ? IS" & _
            " NULL AND RegistClass2 IS NULL) AND (RegistNum1 = ? OR ? IS NULL AND RegistNum1 " & _
            "IS NULL) AND (RegistNum2 = ? OR ? IS NULL AND RegistNum2 IS NULL) AND (Tel = ? O" & _
            "R ? IS NULL AND Tel IS NULL)"
        Me.OleDbCommand8.Connection = Me.ocnShinsei
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, "Qualification"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, "RegistClass1"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum1"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Name"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Office", System.Data.OleDb.OleDbType.VarWChar, 4, "Office"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, "RegistClass2"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, "RegistNum2"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "OfficeName"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Books", System.Data.OleDb.OleDbType.VarWChar, 40, "Books"))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Office1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Office", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Qualification1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Qualification", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass11", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass2", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistClass21", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistClass2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum11", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum2", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_RegistNum21", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RegistNum2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.odaShinsei2.DeleteCommand = Me.OleDbCommand9
        Me.odaShinsei2.InsertCommand = Me.OleDbCommand10
        Me.odaShinsei2.SelectCommand = Me.OleDbCommand11
        tableMappings = New System.Data.Common.DataTableMapping(0) {}
        columnMappings = New System.Data.Common.DataColumnMapping(8) {}
        columnMappings(0) = New System.Data.Common.DataColumnMapping("ID", "ID")
        columnMappings(1) = New System.Data.Common.DataColumnMapping("Name", "Name")
        columnMappings(2) = New System.Data.Common.DataColumnMapping("OfficeName", "OfficeName")
        columnMappings(3) = New System.Data.Common.DataColumnMapping("Mail", "Mail")
        columnMappings(4) = New System.Data.Common.DataColumnMapping("Address1", "Address1")
        columnMappings(5) = New System.Data.Common.DataColumnMapping("Address2", "Address2")
        columnMappings(6) = New System.Data.Common.DataColumnMapping("Tel", "Tel")
        columnMappings(7) = New System.Data.Common.DataColumnMapping("Num", "Num")
        columnMappings(8) = New System.Data.Common.DataColumnMapping("Books", "Books")
        tableMappings(0) = New System.Data.Common.DataTableMapping("Table", "ShareTBL3", columnMappings)
        Me.odaShinsei2.TableMappings.AddRange(tableMappings)
        Me.odaShinsei2.UpdateCommand = Me.OleDbCommand12
        Me.OleDbCommand9.CommandText = "DELETE FROM ShareTBL3 WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND Address1 " & _
            "IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Books = ? OR " & _
            "? IS NULL AND Books IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NULL) AND (N" & _
            "ame = ? OR ? IS NULL AND Name IS NULL) AND (Num = ? OR ? IS NULL AND Num IS NULL" & _
            ") AND (OfficeName = ? OR ? IS NULL AND OfficeName IS NULL) AND (Tel = ? OR ? IS " & _
            "NULL AND Tel IS NULL)"
        Me.OleDbCommand9.Connection = Me.ocnShinsei
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand10.CommandText = "INSERT INTO ShareTBL3(Name, OfficeName, Mail, Address1, Address2, Tel, Num, Book" & _
            "s) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbCommand10.Connection = Me.ocnShinsei
        Me.OleDbCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Name"))
        Me.OleDbCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "OfficeName"))
        Me.OleDbCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Num"))
        Me.OleDbCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Books", System.Data.OleDb.OleDbType.VarWChar, 40, "Books"))
        Me.OleDbCommand11.CommandText = "SELECT ID, Name, OfficeName, Mail, Address1, Address2, Tel, Num, Books FROM Share" & _
            "TBL3 ORDER BY Name"
        Me.OleDbCommand11.Connection = Me.ocnShinsei
        Me.OleDbCommand12.CommandText = "UPDATE ShareTBL3 SET Name = ?, OfficeName = ?, Mail = ?, Address1 = ?, Address2 = " & _
            "?, Tel = ?, Num = ?, Books = ? WHERE (ID = ?) AND (Address1 = ? OR ? IS NULL AND" & _
            " Address1 IS NULL) AND (Address2 = ? OR ? IS NULL AND Address2 IS NULL) AND (Boo" & _
            "ks = ? OR ? IS NULL AND Books IS NULL) AND (Mail = ? OR ? IS NULL AND Mail IS NU" & _
            "LL) AND (Name = ? OR ? IS NULL AND Name IS NULL) AND (Num = ? OR ? IS NULL AND N" & _
            "um IS NULL) AND (OfficeName = ? OR ? IS NULL AND OfficeName IS NULL) AND (Tel = ?" & _
            " OR ? IS NULL AND Tel IS NULL)"
        Me.OleDbCommand12.Connection = Me.ocnShinsei
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 20, "Name"))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, "OfficeName"))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mail", System.Data.OleDb.OleDbType.VarWChar, 8, "Mail"))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address1", System.Data.OleDb.OleDbType.VarWChar, 8, "Address1"))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Address2", System.Data.OleDb.OleDbType.VarWChar, 50, "Address2"))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tel", System.Data.OleDb.OleDbType.VarWChar, 15, "Tel"))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Num", System.Data.OleDb.OleDbType.VarWChar, 20, "Num"))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Books", System.Data.OleDb.OleDbType.VarWChar, 40, "Books"))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address11", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address2", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Address21", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Address2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Books1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Books", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mail1", System.Data.OleDb.OleDbType.VarWChar, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mail", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Name1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Name", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Num", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Num1", System.Data.OleDb.OleDbType.VarWChar, 20, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Num", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OfficeName1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OfficeName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Tel1", System.Data.OleDb.OleDbType.VarWChar, 15, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tel", System.Data.DataRowVersion.Original, Nothing))
        Me.odaShinsei11.DeleteCommand = Me.OleDbDeleteCommand11
        Me.odaShinsei11.InsertCommand = Me.OleDbInsertCommand11
        Me.odaShinsei11.SelectCommand = Me.OleDbSelectCommand11
        tableMappings = New System.Data.Common.DataTableMapping(0) {}
        columnMappings = New System.Data.Common.DataColumnMapping(1) {}
        columnMappings(0) = New System.Data.Common.DataColumnMapping("ID", "ID")
        columnMappings(1) = New System.Data.Common.DataColumnMapping("EquipmentKind1", "EquipmentKind1")
        tableMappings(0) = New System.Data.Common.DataTableMapping("Table", "ShareTBL12", columnMappings)
        Me.odaShinsei11.TableMappings.AddRange(tableMappings)
        Me.odaShinsei11.UpdateCommand = Me.OleDbUpdateCommand11
        Me.OleDbDeleteCommand11.CommandText = "DELETE FROM ShareTBL12 WHERE (ID = ?) AND (EquipmentKind1 = ? OR ? IS NULL AND Eq" & _
            "uipmentKind1 IS NULL)"
        Me.OleDbDeleteCommand11.Connection = Me.ocnShinsei
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind11", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbInsertCommand11.CommandText = "INSERT INTO ShareTBL12(EquipmentKind1) VALUES (?)"
        Me.OleDbInsertCommand11.Connection = Me.ocnShinsei
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("EquipmentKind1", System.Data.OleDb.OleDbType.VarWChar, 40, "EquipmentKind1"))
        Me.OleDbSelectCommand11.CommandText = "SELECT ID, EquipmentKind1 FROM ShareTBL12 ORDER BY EquipmentKind1"
        Me.OleDbSelectCommand11.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand11.CommandText = "UPDATE ShareTBL12 SET EquipmentKind1 = ? WHERE (ID = ?) AND (EquipmentKind1 = ? O" & _
            "R ? IS NULL AND EquipmentKind1 IS NULL)"
        Me.OleDbUpdateCommand11.Connection = Me.ocnShinsei
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("EquipmentKind1", System.Data.OleDb.OleDbType.VarWChar, 40, "EquipmentKind1"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind1", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EquipmentKind11", System.Data.OleDb.OleDbType.VarWChar, 40, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EquipmentKind1", System.Data.DataRowVersion.Original, Nothing))
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button15)
        point = New System.Drawing.Point(4, -5)
        Me.GroupBox1.Location = point
        Me.GroupBox1.Name = "GroupBox1"
        size = New System.Drawing.Size(132, 34)
        Me.GroupBox1.Size = size
        Me.GroupBox1.TabIndex = 40001
        Me.GroupBox1.TabStop = False
        size = New System.Drawing.Size(5, 12)
        Me.AutoScaleBaseSize = size
        Me.BackColor = System.Drawing.SystemColors.Control
        size = New System.Drawing.Size(672, 553)
        Me.ClientSize = size
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel50)
        Me.Controls.Add(Me.Panel40)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.TextBox001)
        Me.Controls.Add(Me.TextBox002)
        Me.Controls.Add(Me.TextBox003)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Button001)
        Me.Controls.Add(Me.Button002)
        Me.Controls.Add(Me.Button003)
        Me.Controls.Add(Me.Button004)
        Me.Controls.Add(Me.Button005)
        Me.Controls.Add(Me.Button006)
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me, "Kenshin.chm")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AppliForm01"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel10.ResumeLayout(False)
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsShinseikun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsShinsei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2097, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2066, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2053, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2040, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2089, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2027, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2015, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2003, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit2001, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mask2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3080, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3079, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3078, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3077, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3076, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3075, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3074, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3073, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3072, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3071, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3070, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3067, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3064, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3061, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3058, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3069, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3068, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3066, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3065, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3063, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3062, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3060, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3059, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3057, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3056, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3055, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3054, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3053, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3052, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3041, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3040, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3039, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3038, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3037, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3036, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3035, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3034, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3033, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3032, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3031, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3030, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3025, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3024, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3023, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3022, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3021, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3020, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3019, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3018, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3017, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3016, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel40.ResumeLayout(False)
        CType(Me.DataView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4074, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4073, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4072, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4070, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4069, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4068, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4066, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4065, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4064, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4062, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4061, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4060, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4027, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4026, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4077, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4076, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4075, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4058, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4054, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4050, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4046, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4042, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4038, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4057, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4056, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4053, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4052, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4049, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4048, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4045, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4044, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4041, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4040, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4037, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4036, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel50.ResumeLayout(False)
        CType(Me.Number5024, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number5021, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number5018, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number5015, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number5012, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number5009, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel0.ResumeLayout(False)
        CType(Me.dsMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
